' Saves the header record of the voucher on this form by inserting one row into
' TransactionSingleTBL, with each column taken from the form's text boxes, combos, pickers and
' labels. PostMainTransactionSingle first works out a profit percentage from the total profit and
' total cost boxes. It then adds up three cost columns over every row of the transactions grid.
' Next it binds one named parameter per column, and the selected payment mode decides which cash,
' bank and credit accounts and amounts are stored. It closes and reopens the shared connection2
' before running the insert, and passes the command on to TrackSavedVoucher only when exactly one
' row was inserted.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds and runs the header insert. It reads the form controls as they stand when called, so
    ''' the grid and all totals boxes must already hold their final values.
    ''' </summary>
    Private Function PostMainTransactionSingle() As String
        Dim pc As String
        ' Val gives 0 for blank or non-numeric text, so an empty cost box takes this branch.
        ' Double division by zero would give Infinity or NaN rather than throw, so this guard
        ' stores a flat 100 instead.
        If Val(TotCostTxt.Text) = 0 Then
            pc = 100
        Else
            ' Worked example: profit 25 and cost 200 give 25 / 200 * 100 = 12.5. The result goes
            ' into a String variable and is read back through Val when bound to @MMSProfitPer.
            pc = Val(TotProfitTxt.Text) / Val(TotCostTxt.Text) * 100
        End If

        ' Variables to store costing totals
        Dim totalLastCost As Decimal = 0
        Dim totalAverageCost As Decimal = 0
        Dim totalLandingCost As Decimal = 0

        ' Capture the costing totals from the DataGridView
        For i2 As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' RowCount can include an empty new-row placeholder. Its cells hold Nothing, so the
            ' checks below skip it and it adds nothing to the totals.
            Dim row As DataGridViewRow = TransactionsTBLDataGridView.Rows(i2)
            ' The three cost values are read by fixed column position (124, 126, 128). If grid
            ' columns are added or reordered, these totals will silently read other columns.
            Dim lastCostValue As Object = row.Cells(124).Value
            ' IsNumeric accepts numeric strings as well as numbers, so text such as "12.5" is
            ' converted and added. Blank or non-numeric cells add nothing, so no exception is
            ' raised here.
            If lastCostValue IsNot Nothing AndAlso IsNumeric(lastCostValue) Then
                totalLastCost += Convert.ToDecimal(lastCostValue)
            End If
            ' Same pattern as the last-cost total, using the average-cost column.
            Dim averageCostValue As Object = row.Cells(126).Value
            If averageCostValue IsNot Nothing AndAlso IsNumeric(averageCostValue) Then
                totalAverageCost += Convert.ToDecimal(averageCostValue)
            End If
            ' Same pattern again, using the landing-cost column.
            Dim landingCostValue As Object = row.Cells(128).Value
            If landingCostValue IsNot Nothing AndAlso IsNumeric(landingCostValue) Then
                totalLandingCost += Convert.ToDecimal(landingCostValue)
            End If
        Next

        ' Each value placeholder must match, by exact spelling, a parameter added below. Matching
        ' is by name, so the order of the Add calls does not matter, but the column list and
        ' values list must stay paired by position. Some names break the MMS prefix pattern
        ' (MDueDate/@MMDueDate, @IsOpenVoucher, @OpenVoucherPCName) and must be kept exactly as
        ' written.
        Dim command3 As New SqlCommand("insert into TransactionSingleTBL
(MSVoucherName,
MSVoucherType,
MSInvNo,
MSParyt,
MSTaxNo,
MSReference,
MSDate,
MSPriceList,
MSEmployee,
MSUser,
MSBranch,
MSTotalQty,
MSSgstTotal,
MSCgstTotal,
MSIgstTotal,
MSCessTotal,
MSGrandTotal,
MSDiscountTotal,
MSTaxableAmtTotal,
MSTaxTotal,
MSNetTotal,
MSProfitTotal,
MSModeOfPayment,
MSMOPCashAccount,
MSMOPCashAmt,
MSMOPBankAccount,
MSMOPBankAmt,
MSMOPCreditAccount,
MSMOPCreditAmt,
MSExtraAccounts,
MSExtraAccDetails,
MSNarration,
MSAmtInwords,
MSCollectedAmt,
MSBalanceAmt,
MSExtraAccAmt,
MSNetMinExtraAcc,
MSDestinationBranch,
MSTransactionBranch,
MSStkLocation,
MSStkDestLocation,
MSRoud,
MSRoudSymbol,
MSProcessStatus,
MSProjectRef,
MSArea,
MSTotalCost,
MSTAXCatShortNo,
MSDateTime,
MSPartyState,
MSPartyStateCode,
MSGSTTransactonType,
MSGSTBusinessType,
MSConvCurrencyNM,
MSConvCurrencyRate,
MSConvPriceTotal,
MSConvDiscTotal,
MSConvNetPriceTotal,
MSConvTaxTotal,
MSConvNetTotal,
MSConvInwords,
MDueDate,
MSRef1,
MSRef2,
MSRef3,
MSRef4,
MSRef5,
MSRef6,
MSRef7,
MSRef8,
MSRef9,
MSRef10,
MSNonTaxableValue,
MSPartyMob,
MSPartyAddress,
MSOrderType,
MSOrderRef,
MSProfitPer,
MSShift,
MSFreeQty,
MSFreeAmt,
MSOrderID,
MSTaxCalculationMode,
MSCustomsDate,
MSCustomsDocNo,
MSCustomsCurrency,
MSCustomsBillAmt,
MSCustomsCIFValue,
MSCustomsDuty,
MSCustomsTaxable,
MSCustomsVAT,
MSCustomsOtherCharges,
MSCustomsDefinite,
MSCustomsMOP,
MSTotalLastCost,
MSTotalAverageCost,
MSTotalLandingCost,
MSWIPRef,
MSEmployeeMob,
IsOpenVoucher,
OpenVoucherPCName)







values(



@MMSVoucherName,
@MMSVoucherType,
@MMSInvNo,
@MMSParyt,
@MMSTaxNo,
@MMSReference,
@MMSDate,
@MMSPriceList,
@MMSEmployee,
@MMSUser,
@MMSBranch,
@MMSTotalQty,
@MMSSgstTotal,
@MMSCgstTotal,
@MMSIgstTotal,
@MMSCessTotal,
@MMSGrandTotal,
@MMSDiscountTotal,
@MMSTaxableAmtTotal,
@MMSTaxTotal,
@MMSNetTotal,
@MMSProfitTotal,
@MMSModeOfPayment,
@MMSMOPCashAccount,
@MMSMOPCashAmt,
@MMSMOPBankAccount,
@MMSMOPBankAmt,
@MMSMOPCreditAccount,
@MMSMOPCreditAmt,
@MMSExtraAccounts,
@MMSExtraAccDetails,
@MMSNarration,
@MMSAmtInwords,
@MMSCollectedAmt,
@MMSBalanceAmt,
@MMSExtraAccAmt,
@MMSNetMinExtraAcc,
@MMSDestinationBranch,
@MMSTransactionBranch,
@MMSStkLocation,
@MMSStkDestLocation,
@MMSRoud,
@MMSRoudSymbol,
@MMSProcessStatus,
@MMSProjectRef,
@MMSArea,
@MMSTotalCost,
@MMSTAXCatShortNo,
@MMSDateTime,
@MMSPartyState,
@MMSPartyStateCode,
@MMSGSTTransactonType,
@MMSGSTBusinessType,
@MMSConvCurrencyNM,
@MMSConvCurrencyRate,
@MMSConvPriceTotal,
@MMSConvDiscTotal,
@MMSConvNetPriceTotal,
@MMSConvTaxTotal,
@MMSConvNetTotal,
@MMSConvInwords,
@MMDueDate,
@MMSRef1,
@MMSRef2,
@MMSRef3,
@MMSRef4,
@MMSRef5,
@MMSRef6,
@MMSRef7,
@MMSRef8,
@MMSRef9,
@MMSRef10,
@MMSNonTaxableValue,
@MMSPartyMob,
@MMSPartyAddress,
@MMSOrderType,
@MMSOrderRef,
@MMSProfitPer,
@MMSShift,
@MMSFreeQty,
@MMSFreeAmt,
@MMSOrderID,
@MMSTaxCalculationMode,
@MMSCustomsDate,
@MMSCustomsDocNo,
@MMSCustomsCurrency,
@MMSCustomsBillAmt,
@MMSCustomsCIFValue,
@MMSCustomsDuty,
@MMSCustomsTaxable,
@MMSCustomsVAT,
@MMSCustomsOtherCharges,
@MMSCustomsDefinite,
@MMSCustomsMOP,
@MMSTotalLastCost,
@MMSTotalAverageCost,
@MMSTotalLandingCost,
@MMSWIPRef,
@MMSEmployeeMob,
@IsOpenVoucher,
@OpenVoucherPCName)", connection2)
        command3.Parameters.Add("@MMSVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
        ' Takes the voucher type from the highlighted row of the voucher-settings grid, so that
        ' grid must have a current row when this runs.
        command3.Parameters.Add("@MMSVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        ' An Int parameter receives the raw text. The conversion happens when the command
        ' executes, so the voucher number box must hold a whole number or the insert fails.
        command3.Parameters.Add("@MMSInvNo", SqlDbType.Int).Value = VcNoTxt.Text
        command3.Parameters.Add("@MMSParyt", SqlDbType.VarChar).Value = PartyMain.Text
        command3.Parameters.Add("@MMSPartyMob", SqlDbType.VarChar).Value = PartyMOB.Text
        command3.Parameters.Add("@MMSPartyAddress", SqlDbType.VarChar).Value = PartyAddressTxt.Text
        command3.Parameters.Add("@MMSTaxNo", SqlDbType.VarChar).Value = TaxNoTXT.Text
        command3.Parameters.Add("@MMSReference", SqlDbType.VarChar).Value = ReferMain.Text
        ' A Date parameter keeps only the calendar date. The time of day is stored separately as
        ' text in @MMSDateTime.
        command3.Parameters.Add("@MMSDate", SqlDbType.Date).Value = DatePicMain.Value
        command3.Parameters.Add("@MMSPriceList", SqlDbType.VarChar).Value = PricelistCombo.Text
        command3.Parameters.Add("@MMSEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text
        command3.Parameters.Add("@MMSUser", SqlDbType.VarChar).Value = UserLbL.Text
        ' The branch label is also stored again as @MMSTransactionBranch further down, so both
        ' columns get the same value.
        command3.Parameters.Add("@MMSBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        ' Val reads only the leading number. Blank text stores 0, and text such as "1,234" stores
        ' only 1 because parsing stops at the comma. The same holds for every Val-bound amount
        ' below.
        command3.Parameters.Add("@MMSTotalQty", SqlDbType.Money).Value = Val(TotQtyTxt.Text)
        command3.Parameters.Add("@MMSSgstTotal", SqlDbType.Money).Value = Val(SGSTTotal.Text)
        command3.Parameters.Add("@MMSCgstTotal", SqlDbType.Money).Value = Val(CGSTTotal.Text)
        command3.Parameters.Add("@MMSIgstTotal", SqlDbType.Money).Value = Val(IGSTTotal.Text)
        command3.Parameters.Add("@MMSCessTotal", SqlDbType.Money).Value = Val(CessTotal.Text)
        command3.Parameters.Add("@MMSGrandTotal", SqlDbType.Money).Value = Val(TotalBillAmt.Text)
        command3.Parameters.Add("@MMSDiscountTotal", SqlDbType.Money).Value = Val(PurBillDiscountTextBox.Text)
        command3.Parameters.Add("@MMSTaxableAmtTotal", SqlDbType.Money).Value = Val(TaxableTotalTXT.Text)
        command3.Parameters.Add("@MMSTaxTotal", SqlDbType.Money).Value = Val(TotalTaxTxt.Text)
        command3.Parameters.Add("@MMSNetTotal", SqlDbType.Money).Value = Val(BillAmountNet.Text)
        command3.Parameters.Add("@MMSProfitTotal", SqlDbType.Money).Value = Val(TotProfitTxt.Text)
        command3.Parameters.Add("@MMSModeOfPayment", SqlDbType.VarChar).Value = MSModeOfPaymentComboBox.Text
        ' The payment-mode checks are separate exact-text Ifs. Each one adds the same seven
        ' parameters (three accounts, three amounts, due date). The mode text must match one of
        ' the six handled values, or those placeholders have no parameter when the insert runs.
        If MSModeOfPaymentComboBox.Text = "Cash" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = MOPCashAccCombo.Text
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = Val(MOPBillAmtTxt.Text)
            ' Payment slots not used by the chosen mode get the "<Default>" account and a zero
            ' amount, so every column is still filled.
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DatePicMain.Value
        End If
        If MSModeOfPaymentComboBox.Text = "Bank" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = 0
            ' Bank mode reads its own bank combo and amount box, not the cash-mode controls.
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = BankCmb.Text
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = Val(BankAmt.Text)
            command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DatePicMain.Value
        End If
        If MSModeOfPaymentComboBox.Text = "Credit" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = PartyTXTMOP.Text
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = Val(MOPPartyBillAmt.Text)
            ' Only Credit mode stores the separate due-date picker. Every other mode uses the
            ' voucher date as the due date.
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DueDatePicker.Value
        End If
        ' Mixed mode stores all three slots together. For example, cash 60, bank 40 and party 0
        ' store those three amounts as entered, and nothing here checks that they add up to the
        ' bill total.
        If MSModeOfPaymentComboBox.Text = "Mixed" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = MixCashCmb.Text
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = Val(MixCashAmt.Text)
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = MixBankCmb.Text
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = Val(MixBankAmt.Text)
            ' With no party chosen for the credit part, the account falls back to "<Default>", but
            ' the amount from MixPartyAmt is still stored as entered.
            If PartyMOPMix.Text = "" Then
                command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = "<Default>"
            Else
                command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = PartyMOPMix.Text
            End If
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = Val(MixPartyAmt.Text)
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DatePicMain.Value
        End If

        ' None and Hold both store defaults in every payment slot. They differ only in the mode
        ' text saved to @MMSModeOfPayment.
        If MSModeOfPaymentComboBox.Text = "None" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DatePicMain.Value
        End If

        If MSModeOfPaymentComboBox.Text = "Hold" Then
            command3.Parameters.Add("@MMSMOPCashAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCashAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPBankAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPBankAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMSMOPCreditAccount", SqlDbType.VarChar).Value = "<Default>"
            command3.Parameters.Add("@MMSMOPCreditAmt", SqlDbType.Money).Value = 0
            command3.Parameters.Add("@MMDueDate", SqlDbType.Date).Value = DatePicMain.Value
        End If

        ' The extra-account columns always get fixed placeholders here (0 and "<Default>"),
        ' whatever is on the form.
        command3.Parameters.Add("@MMSExtraAccounts", SqlDbType.Money).Value = 0
        command3.Parameters.Add("@MMSExtraAccDetails", SqlDbType.VarChar).Value = "<Default>"
        command3.Parameters.Add("@MMSNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
        command3.Parameters.Add("@MMSAmtInwords", SqlDbType.VarChar).Value = InWords.Text
        command3.Parameters.Add("@MMSCollectedAmt", SqlDbType.Money).Value = Val(MOPPaidAmtTxt.Text)
        command3.Parameters.Add("@MMSBalanceAmt", SqlDbType.Money).Value = Val(MOPBalAmtTxt.Text)
        command3.Parameters.Add("@MMSExtraAccAmt", SqlDbType.Money).Value = 0
        command3.Parameters.Add("@MMSNetMinExtraAcc", SqlDbType.Money).Value = 0
        command3.Parameters.Add("@MMSDestinationBranch", SqlDbType.VarChar).Value = DestBranchCmb.Text
        command3.Parameters.Add("@MMSTransactionBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        command3.Parameters.Add("@MMSStkLocation", SqlDbType.VarChar).Value = StkLocCombo.Text
        command3.Parameters.Add("@MMSStkDestLocation", SqlDbType.VarChar).Value = DestLocationCombo.Text
        command3.Parameters.Add("@MMSRoud", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
        command3.Parameters.Add("@MMSRoudSymbol", SqlDbType.VarChar).Value = RndSymbol.Text
        ' Each header starts with the constant status "Non Imported".
        command3.Parameters.Add("@MMSProcessStatus", SqlDbType.VarChar).Value = "Non Imported"
        command3.Parameters.Add("@MMSProjectRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
        command3.Parameters.Add("@MMSArea", SqlDbType.VarChar).Value = AreaTxt.Text
        command3.Parameters.Add("@MMSTotalCost", SqlDbType.Money).Value = Val(TotCostTxt.Text)
        command3.Parameters.Add("@MMSTAXCatShortNo", SqlDbType.VarChar).Value = ComboBox1.Text
        ' Stores the two pickers' displayed text joined with " - ". Its format follows the
        ' pickers' display settings, not a fixed date pattern.
        command3.Parameters.Add("@MMSDateTime", SqlDbType.VarChar).Value = DatePicMain.Text + " - " + TimePicMain.Text
        command3.Parameters.Add("@MMSPartyState", SqlDbType.VarChar).Value = PartyStateTXT.Text
        command3.Parameters.Add("@MMSPartyStateCode", SqlDbType.VarChar).Value = PartyStateCodeTXT.Text
        command3.Parameters.Add("@MMSGSTTransactonType", SqlDbType.VarChar).Value = GSTTType.Text
        command3.Parameters.Add("@MMSGSTBusinessType", SqlDbType.VarChar).Value = GSTBusType.Text
        ' Without currency conversion, the header records "Home Currency" at rate 1. The converted
        ' totals below are still read from their boxes in either case.
        If CurrConvCheck.Checked = True Then
            command3.Parameters.Add("@MMSConvCurrencyNM", SqlDbType.VarChar).Value = CurrCMB.Text
            command3.Parameters.Add("@MMSConvCurrencyRate", SqlDbType.Money).Value = Val(CurrAmountTextBox.Text)
        Else
            command3.Parameters.Add("@MMSConvCurrencyNM", SqlDbType.VarChar).Value = "Home Currency"
            command3.Parameters.Add("@MMSConvCurrencyRate", SqlDbType.Money).Value = 1
        End If
        command3.Parameters.Add("@MMSConvPriceTotal", SqlDbType.Money).Value = Val(ConvPriceTotTxt.Text)
        command3.Parameters.Add("@MMSConvDiscTotal", SqlDbType.Money).Value = Val(ConvDiscTotalTxt.Text)
        command3.Parameters.Add("@MMSConvNetPriceTotal", SqlDbType.Money).Value = Val(ConvNetTot.Text)
        command3.Parameters.Add("@MMSConvTaxTotal", SqlDbType.Money).Value = Val(ConvTaxTottxt.Text)
        command3.Parameters.Add("@MMSConvNetTotal", SqlDbType.Money).Value = Val(ConvNetTotTxt.Text)
        command3.Parameters.Add("@MMSConvInwords", SqlDbType.VarChar).Value = InWords2.Text
        command3.Parameters.Add("@MMSRef1", SqlDbType.VarChar).Value = RefTxt1.Text
        command3.Parameters.Add("@MMSRef2", SqlDbType.VarChar).Value = RefTxt2.Text
        command3.Parameters.Add("@MMSRef3", SqlDbType.VarChar).Value = RefTxt3.Text
        command3.Parameters.Add("@MMSRef4", SqlDbType.VarChar).Value = RefTxt4.Text
        command3.Parameters.Add("@MMSRef5", SqlDbType.VarChar).Value = RefTxt5.Text
        command3.Parameters.Add("@MMSRef6", SqlDbType.VarChar).Value = RefTxt6.Text
        command3.Parameters.Add("@MMSRef7", SqlDbType.VarChar).Value = RefTxt7.Text
        command3.Parameters.Add("@MMSRef8", SqlDbType.VarChar).Value = RefTxt8.Text
        command3.Parameters.Add("@MMSRef9", SqlDbType.VarChar).Value = RefTxt9.Text
        command3.Parameters.Add("@MMSRef10", SqlDbType.VarChar).Value = RefTxt10.Text
        command3.Parameters.Add("@MMSNonTaxableValue", SqlDbType.Money).Value = Val(NonTaxableTxt.Text)
        command3.Parameters.Add("@MMSOrderType", SqlDbType.VarChar).Value = ordertypttxt.Text
        command3.Parameters.Add("@MMSOrderRef", SqlDbType.VarChar).Value = orderrefertxt.Text
        ' The profit percentage from the top of the method is bound as VarChar, so the column
        ' receives text such as "12.5" or "100".
        command3.Parameters.Add("@MMSProfitPer", SqlDbType.VarChar).Value = Val(pc)
        command3.Parameters.Add("@MMSShift", SqlDbType.VarChar).Value = ShiftTXT.Text
        command3.Parameters.Add("@MMSFreeQty", SqlDbType.Money).Value = Val(FreeQtyTotTxt.Text)
        command3.Parameters.Add("@MMSFreeAmt", SqlDbType.Money).Value = Val(FreeAmtTxt.Text)
        command3.Parameters.Add("@MMSOrderID", SqlDbType.VarChar).Value = OrderIDTxt.Text
        command3.Parameters.Add("@MMSTaxCalculationMode", SqlDbType.VarChar).Value = TaxModeCmb.Text
        ' Customs fields are bound on every save, whether or not that section of the form was
        ' filled in. Blank amount boxes store 0 through Val.
        command3.Parameters.Add("@MMSCustomsDate", SqlDbType.Date).Value = DATECPicker.Value
        command3.Parameters.Add("@MMSCustomsDocNo", SqlDbType.VarChar).Value = DocumentNoTXT.Text
        command3.Parameters.Add("@MMSCustomsCurrency", SqlDbType.VarChar).Value = ForignCurrencyTXT.Text
        command3.Parameters.Add("@MMSCustomsBillAmt", SqlDbType.Money).Value = Val(ForignBillAmtTXT.Text)
        command3.Parameters.Add("@MMSCustomsCIFValue", SqlDbType.Money).Value = Val(CIFValueTXT.Text)
        command3.Parameters.Add("@MMSCustomsDuty", SqlDbType.Money).Value = Val(DutyCTXT.Text)
        command3.Parameters.Add("@MMSCustomsTaxable", SqlDbType.Money).Value = Val(TaxableCTXT.Text)
        command3.Parameters.Add("@MMSCustomsVAT", SqlDbType.Money).Value = Val(VATCTXT.Text)
        command3.Parameters.Add("@MMSCustomsOtherCharges", SqlDbType.Money).Value = Val(OtherChargesTXT.Text)
        command3.Parameters.Add("@MMSCustomsDefinite", SqlDbType.Money).Value = Val(DefiniteTXT.Text)
        command3.Parameters.Add("@MMSCustomsMOP", SqlDbType.VarChar).Value = CreditLedgerCCmb.Text

        ' Add capture of costing totals
        command3.Parameters.Add("@MMSTotalLastCost", SqlDbType.Money).Value = Val(totalLastCost)
        command3.Parameters.Add("@MMSTotalAverageCost", SqlDbType.Money).Value = Val(totalAverageCost)
        command3.Parameters.Add("@MMSTotalLandingCost", SqlDbType.Money).Value = Val(totalLandingCost)

        ' The project reference label fills both @MMSProjectRef and @MMSWIPRef.
        command3.Parameters.Add("@MMSWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
        ' The employee mobile column always gets the constant text "0000".
        command3.Parameters.Add("@MMSEmployeeMob", SqlDbType.VarChar).Value = "0000"
        ' Every header is saved as an open voucher and tagged with this machine's name from the
        ' main window. AddWithValue infers the SQL type from the .NET string value.
        command3.Parameters.AddWithValue("@IsOpenVoucher", "Open")
        command3.Parameters.AddWithValue("@OpenVoucherPCName", MdiMainFrm.PCNameTxt.Text)

        ' Open connection and execute the insert
        If connection2.State = ConnectionState.Open Then connection2.Close()
        connection2.Open()

        Try
            ' An exception here still reaches the Close in the Finally block below. The
            ' close-before-open step above lets the next save still proceed.
            Dim RowAffected = command3.ExecuteNonQuery()
            ' A single-row insert is the only result treated as success. Any other count shows a
            ' generic message and skips TrackSavedVoucher.
            If RowAffected = 1 Then
                ' Receives the executed command, with all its bound parameters, only after the row
                ' is confirmed inserted.
                TrackSavedVoucher(command3)
            Else
                MsgBox("Error")
            End If
        Finally
            connection2.Close()
        End Try
    End Function
End Class
