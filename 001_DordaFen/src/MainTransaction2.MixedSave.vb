' Saves a mixed-payment voucher, where the net bill amount is split into a cash part, a bank part
' and a remainder left on the party's account. The click handler first validates the three amounts
' and the statement locks on the cash and bank accounts. It then calls the form's shared posting
' routines in a fixed order and writes three LedgerMainTBL rows: one for the party, one for the
' cash account and one for the bank account. Whether each of those rows is a debit or a credit
' depends on the voucher type. After that it advances the voucher counters in VoucherSettingTBL
' and opens a print form or moves to the next voucher, according to the print settings. The
' voucher type is read from column 1 of the current row of VoucherSettingTBLDataGridView at every
' step, so a row must be selected; the form-level connections are closed and reopened around each
' command.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms


Partial Public Class MainTransaction2
    Inherits Form

    Private Sub MixedSaveBtn_Click(sender As Object, e As EventArgs) Handles MixedSaveBtn.Click

        ' All three amount boxes must be non-empty, and "0" counts as filled, so a sale paid fully
        ' in cash needs 0 typed in the bank and party boxes. This check runs before the button is
        ' disabled, so it needs no cleanup.
        If MixCashAmt.Text = "" Or MixBankAmt.Text = "" Or MixPartyAmt.Text = "" Then

            MsgBox("Please fill completely")

            Exit Sub
        End If

        ' The reference copied here into ReferMain is what all three ledger rows below store in
        ' LedChqNo.
        ReferMain.Text = Referance2txt.Text

        ' The lock blocks the save only when a cash amount is actually paid and the voucher date
        ' is on or before the lock date. For example, if the account is locked up to the 31st and
        ' the voucher is dated the 31st, a cash amount of 100 is refused, while a cash amount of 0
        ' passes.
        If LedStatementLockStatusTextBox.Text = "Locked" And DatePicMain.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date And Val(MixCashAmt.Text) > 0 Then
            MsgBox("Cant save on this date, Statement locked on this cash account.")
            GrpMOP.Visible = False
            Exit Sub
        End If
        ' This is the same rule for the bank account, driven by the second lock status and lock
        ' date pair and by the bank amount.
        If LedStatementLockStatusTextBox1.Text = "Locked" And DatePicMain.Value.Date <= LedStatementLockDateDateTimePicker1.Value.Date And Val(MixBankAmt.Text) > 0 Then
            MsgBox("Cant save on this date, Statement locked on this bank account.")
            GrpMOP.Visible = False
            Exit Sub
        End If
        ' From here on, the early exits restore the buttons through EnableBtns and reset the
        ' cursor, because the save button has just been disabled.
        Cursor = Cursors.WaitCursor
        MixedSaveBtn.Enabled = False
        ' A new voucher is stamped with the current time. When Alter is checked, the time already
        ' on the picker is kept.
        If Alter.Checked = False Then
            TimePicMain.Value = Date.Now
        End If

        ' When the main form's QR setting is "Enabled", the QR step runs before the totals are
        ' checked, so it also runs for a voucher that the total check then rejects.
        If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then


            QrBtn_Click(sender, e)

        End If

        Dim Vca As String

        ' Val reads the leading numeric part of each box ("12abc" gives 12, and text with no
        ' leading number gives 0). The sum is stored as a string and parsed again by Val on the
        ' next line.
        Vca = Val(MixCashAmt.Text) + Val(MixBankAmt.Text) + Val(MixPartyAmt.Text)



        ' The three parts must add up exactly to the net bill. For example, a net of 1000 with
        ' cash 600, bank 300 and party 100 passes; with party 50 the total is 950 and the save is
        ' refused.
        If Val(BillAmountNet.Text) = Val(Vca) Then
        Else
            MsgBox("Error...Please verify total amount.")
            EnableBtns()
            Cursor = Cursors.Default
            GrpMOP.Visible = False
            Exit Sub
        End If


        ' If TryCollectingInfo returns False, the handler stops here, before DeleteReccords or any
        ' posting runs, and leaves GrpMOP as it is.
        If Not TryCollectingInfo() Then
            EnableBtns()
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' These form routines run in this fixed order before the mixed-payment ledger rows are
        ' written. Nothing here checks whether they succeeded, so the steps that follow run
        ' regardless.
        DeleteReccords()
        ChooseLastVoucherNo()
        SaveReminders()
        PostActivityMonitor()
        PostTAXSummary()

        UpdateStockQty()
        PostMainTransactionSingle()
        PostMainTransactionItems()
        ProfitMarginScheme()
        PostExtraAccounts()
        CollectingInfo()
        UpdatePriceList2()
        PostInventoryLedger()

        VacateKOTOrder()




        ' Purchase and Sales Return post the party on the credit side for the full net bill, with
        ' the paid part on the debit side; the cash and bank rows are credited. For example, with
        ' net 1000, cash 600, bank 300 and party 100, the party row gets Dr 900, Cr 1000,
        ' SettledAmt 900, BalanceAmt 100 and status "Non Settled".
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then


            ' PurchaseAccPosting runs before the three party, cash and bank rows. Its round-off
            ' counterpart runs after them.
            PurchaseAccPosting()

            '********************************first********************************

            Dim cmdLGPurF As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
LedEmployee)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedEmployee)", connection4)
            With cmdLGPurF.Parameters

                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                ' The voucher number text goes into an Int parameter, and the conversion happens
                ' when the command executes. A non-numeric VcNoTxt therefore makes ExecuteNonQuery
                ' throw at that point. Every row here uses serial number 0.
                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text

                ' The debit is the paid part, cash plus bank. The party remainder is not part of
                ' it; it goes into LedBalanceAmt instead.
                .Add("@LLedDr", SqlDbType.Money).Value = Val(MixCashAmt.Text) + Val(MixBankAmt.Text)
                .Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text

                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Supplier"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(MixCashAmt.Text) + Val(MixBankAmt.Text)
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = Val(MixPartyAmt.Text)

                ' The party row is marked "Settled" only when nothing is left on account. Any
                ' non-zero party amount, even a negative one, gives "Non Settled".
                If Val(MixPartyAmt.Text) = 0 Then
                    .Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Else
                    .Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
                End If

                .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                ' Bank is left blank. The reference entered on the form becomes the cheque number,
                ' and the voucher date doubles as the cheque date.
                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                .Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

            End With


            ' Closing first ensures that Open is called on a closed connection, because
            ' SqlConnection.Open throws if the connection is already open.
            If connection4.State = ConnectionState.Open Then
                connection4.Close()
            End If
            connection4.Open()
            Dim reccc As Integer = cmdLGPurF.ExecuteNonQuery
            ' Exactly one inserted row is expected. Any other count only shows "Error", and the
            ' handler carries on with the next posting.
            If reccc = 1 Then
            Else
                MsgBox("Error")
            End If
            connection4.Close()


            '********************************Second********************************


            Dim cmdLGPurFS As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2)", connection5)
            ' The second row posts the cash account chosen in MixCashCmb, credited with the cash
            ' amount. Ledger2 records the party as the counter ledger, the settled and balance
            ' amounts stay 0, and the status is "0".
            With cmdLGPurFS.Parameters

                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                ' The row is inserted even when the cash amount is 0, which gives a ledger line
                ' with zero debit and zero credit for the cash account.
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = MixCashCmb.Text

                .Add("@LLedDr", SqlDbType.Money).Value = 0
                .Add("@LLedCr", SqlDbType.Money).Value = Val(MixCashAmt.Text)
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text

                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"

                .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

                .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

            End With


            ' connection5 gets the same close-then-open handling as connection4 above, with the
            ' same one-row check after the insert.
            If connection5.State = ConnectionState.Open Then
                connection5.Close()
            End If
            connection5.Open()
            Dim reggg As Integer = cmdLGPurFS.ExecuteNonQuery
            If reggg = 1 Then

            Else
                MsgBox("Error")
            End If
            connection5.Close()


            '****************************************Third****************************************
            Dim cmdLGPurFH As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2)", connection6)
            ' The third row posts the bank account chosen in MixBankCmb, credited with the bank
            ' amount. It is written even when the bank amount is 0, with the same group, "Under"
            ' and counter-ledger values as the cash row.
            With cmdLGPurFH.Parameters
                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = MixBankCmb.Text

                .Add("@LLedDr", SqlDbType.Money).Value = 0
                .Add("@LLedCr", SqlDbType.Money).Value = Val(MixBankAmt.Text)
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text

                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"

                ' This row takes the user from the main form's label, while the party and cash
                ' rows take it from this form's UserLbL.
                .Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text

                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

                .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

            End With

            If connection6.State = ConnectionState.Open Then
                connection6.Close()
            End If
            connection6.Open()
            Dim rees As Integer = cmdLGPurFH.ExecuteNonQuery
            If rees = 1 Then

            Else
                MsgBox("Error")

            End If
            connection6.Close()
            ' The round-off posting for this voucher type runs only after all three mixed-payment
            ' rows are written.
            RoundOffPurchaseAccPosting()
        End If
        ' Sales and Purchase Return mirror the purchase side: the party is debited with the net
        ' bill and credited with the paid part, and the cash and bank rows are debited. The two If
        ' blocks are independent, so a voucher type that matches neither writes no party, cash or
        ' bank rows but still runs the postings after this block.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            SalesAccPosting()
            '********************************first********************************
            Dim cmdLGSalesF As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
LedEmployee)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedEmployee)", connection4)
            With cmdLGSalesF.Parameters

                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text

                ' With net 1000, cash 600, bank 300 and party 100, this row gets Dr 1000, Cr 900,
                ' SettledAmt 900, BalanceAmt 100 and status "Non Settled". With party 0 it gets Dr
                ' 1000, Cr 1000 and "Settled".
                .Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                .Add("@LLedCr", SqlDbType.Money).Value = Val(MixCashAmt.Text) + Val(MixBankAmt.Text)
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text


                ' On this side the party row is grouped as "Customer" under "Assets", where the
                ' purchase side uses "Supplier" under "Liabilities".
                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Customer"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(MixCashAmt.Text) + Val(MixBankAmt.Text)
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = Val(MixPartyAmt.Text)
                If Val(MixPartyAmt.Text) = 0 Then
                    .Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Else
                    .Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
                End If

                .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text


                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                .Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

            End With


            If connection4.State = ConnectionState.Open Then
                connection4.Close()
            End If
            connection4.Open()
            Dim reccc As Integer = cmdLGSalesF.ExecuteNonQuery
            If reccc = 1 Then

            Else
                MsgBox("Error")
            End If
            connection4.Close()


            '********************************Second********************************


            Dim cmdLGSalesS As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2)", connection5)
            ' The cash row is debited with the cash amount and has zero credit, the reverse of the
            ' purchase-side cash row. It is inserted even when the amount is 0.
            With cmdLGSalesS.Parameters
                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = MixCashCmb.Text

                .Add("@LLedDr", SqlDbType.Money).Value = Val(MixCashAmt.Text)
                .Add("@LLedCr", SqlDbType.Money).Value = 0
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text


                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0

                .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text


                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

            End With


            If connection5.State = ConnectionState.Open Then
                connection5.Close()
            End If
            connection5.Open()
            Dim reggg As Integer = cmdLGSalesS.ExecuteNonQuery
            If reggg = 1 Then

            Else
                MsgBox("Error")
            End If
            connection5.Close()


            '****************************************Third****************************************
            Dim cmdLGSalesH As New SqlCommand("insert into LedgerMainTBL
(LedVoucherName,
LedVoucherType,
LedBranch,
LedDate,
LedVoucherNumber,
LedSNo,
LedLedgerName,
LedDr,
LedCr,
LedBalance,
LedNarration,
LedInwords,
LedGroup,
LedUnder,
LedSettledAmt,
LedBalanceAmt,
LedStatus,
LedUser,
LedBank,
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2)


values(



@LLedVoucherName,
@LLedVoucherType,
@LLedBranch,
@LLedDate,
@LLedVoucherNumber,
@LLedSNo,
@LLedLedgerName,
@LLedDr,
@LLedCr,
@LLedBalance,
@LLedNarration,
@LLedInwords,
@LLedGroup,
@LLedUnder,
@LLedSettledAmt,
@LLedBalanceAmt,
@LLedStatus,
@LLedUser,
@LLedBank,
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2)", connection6)
            ' The bank row is debited with the bank amount and uses the same "Cash"/"Assets"
            ' grouping as the cash row. Ledger2 again holds the party name.
            With cmdLGSalesH.Parameters
                .Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                .Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                .Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                .Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                .Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                .Add("@LLedSNo", SqlDbType.Int).Value = "0"
                .Add("@LLedLedgerName", SqlDbType.VarChar).Value = MixBankCmb.Text

                .Add("@LLedDr", SqlDbType.Money).Value = Val(MixBankAmt.Text)
                .Add("@LLedCr", SqlDbType.Money).Value = 0
                .Add("@LLedBalance", SqlDbType.Money).Value = 0
                .Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text

                .Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text


                .Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                .Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                .Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                .Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0

                .Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                .Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                .Add("@LLedBank", SqlDbType.VarChar).Value = ""
                .Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                .Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                .Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                .Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

            End With
            If connection6.State = ConnectionState.Open Then
                connection6.Close()
            End If
            connection6.Open()
            Dim rees As Integer = cmdLGSalesH.ExecuteNonQuery
            If rees = 1 Then
            Else
                MsgBox("Error")

            End If
            connection6.Close()

            ' The sales-side round-off runs after the three rows, in the same way
            ' RoundOffPurchaseAccPosting does on the purchase side.
            RoundOffSalesAccPosting()

        End If

        ' These four postings run for every voucher type, after any type-specific ledger rows.
        FixedAssetsPosting()
        CunsumablesPosting()
        DutyAndTaxPosting()
        UpdatePricelistPosting()

        ' A new voucher advances both LastVcNoB and LastINVNo to the saved number. An altered
        ' voucher updates only LastINVNo. Both updates are keyed on the voucher name and the
        ' current branch.
        If Alter.Checked = False Then
            ' The connection string is taken from Form1's text box, with Persist Security Info
            ' appended. It is reassigned before every open.
            con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con15.State = ConnectionState.Open Then
                con15.Close()
            End If
            con15.Open()
            cmd15 = con15.CreateCommand
            cmd15.CommandType = CommandType.Text
            ' AddWithValue passes VcNoTxt.Text as a string parameter, so the conversion to the
            ' column's type is left to SQL Server.
            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text)
            cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd15.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd15.ExecuteNonQuery()
            con15.Close()


            ' The second counter update needs its own connection, con16. The same statement is
            ' repeated in the Else branch for altered vouchers.
            con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd16.Parameters.AddWithValue("@LastINVNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        Else


            con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd16.Parameters.AddWithValue("@LastINVNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        End If


        ' The party balance refresh and Multi_KOT run only after every posting and counter update
        ' has finished.
        PartyBal_Click(sender, e)
        Multi_KOT()
        Cursor = Cursors.Default

        ' When PrintTypeTxt is empty, the print action follows the text setting in
        ' PrintModeTextBox1. Otherwise it follows the radio buttons on this form.
        If PrintTypeTxt.Text = "" Then

            ' Any runtime error while opening a print form jumps to jimmy and is shown. The
            ' postings above are already done, and GrpMOP is still hidden at the end.
            On Error GoTo jimmy

            ' The print forms receive the voucher's identifying fields first and then start their
            ' own timer. Each form is shown and then set TopMost so it stays above this one.
            If PrintModeTextBox1.Text = "Show Print Preview" Then


                InvoiceFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                InvoiceFrm.VcNameTxt.Text = TittleHead.Text
                InvoiceFrm.VcNoTxt.Text = VcNoTxt.Text
                InvoiceFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                InvoiceFrm.partytxt.Text = PartyMain.Text
                InvoiceFrm.StockLocationtxt.Text = StkLocCombo.Text
                InvoiceFrm.previewtimer.Enabled = True
                InvoiceFrm.Show()
                InvoiceFrm.TopMost = True
            End If

            ' The quick window print receives the same fields as the preview, but starts Timer1
            ' instead of previewtimer.
            If PrintModeTextBox1.Text = "Quick Window Print" Then


                InvoiceQPFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                InvoiceQPFrm.VcNameTxt.Text = TittleHead.Text
                InvoiceQPFrm.VcNoTxt.Text = VcNoTxt.Text
                InvoiceQPFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                InvoiceQPFrm.partytxt.Text = PartyMain.Text
                InvoiceQPFrm.StockLocationtxt.Text = StkLocCombo.Text
                InvoiceQPFrm.Timer1.Enabled = True
                InvoiceQPFrm.Show()
                InvoiceQPFrm.TopMost = True
            End If

            ' The roll print form is shown before its template and Label1 are set. It receives
            ' only the template name, not the voucher fields.
            If PrintModeTextBox1.Text = "Quick Roll Invoice 01" Or PrintModeTextBox1.Text = "Quick Roll Invoice BH" Then

                RollPrint.Show()
                RollPrint.TopMost = True

                RollPrint.TemplateTxt.Text = PrintModeTextBox1.Text
                RollPrint.Label1.Text = 1
            End If


            ' When Alter is visible, the voucher name is handed to MenueFrm and this form closes,
            ' with MenueFrm's timer taking over. Otherwise this form stays open and
            ' VoucherChaingeTimer is started.
            If PrintModeTextBox1.Text = "Save Without Print" Then
                If Alter.Visible = True Then

                    MenueFrm.VouvhrTemp.Text = TittleHead.Text
                    Me.Close()

                    ' ClearAllPools empties every SqlClient connection pool in the process, not
                    ' only the pools of this form's connections.
                    SqlConnection.ClearAllPools()
                    MenueFrm.Timer1.Enabled = True
                Else

                    SqlConnection.ClearAllPools()
                    VoucherChaingeTimer.Enabled = True

                End If

            End If
jimmy:
            ' This label is reached both by falling through and by an error jump. On the normal
            ' path Err.Number is 0, so no message is shown.
            If Err.Number <> 0 Then MsgBox(Err.Description)
        Else
            ' Same for the radio-button path: an error jumps to Preet, skips the remaining
            ' print steps and is shown.
            On Error GoTo Preet

            ' Each radio button is tested separately. If more than one is checked, each of the
            ' matching actions runs in turn.
            If RadioShowPrew.Checked = True Then

                InvoiceFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                InvoiceFrm.VcNameTxt.Text = TittleHead.Text
                InvoiceFrm.VcNoTxt.Text = VcNoTxt.Text
                InvoiceFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                InvoiceFrm.partytxt.Text = PartyMain.Text
                InvoiceFrm.StockLocationtxt.Text = StkLocCombo.Text
                InvoiceFrm.previewtimer.Enabled = True
                InvoiceFrm.Show()
                InvoiceFrm.TopMost = True
            End If
            ' The "without print" radio repeats the same close-or-next-voucher handoff used by the
            ' "Save Without Print" setting.
            If RadioWithoutPrint.Checked = True Then


                If Alter.Visible = True Then

                    MenueFrm.VouvhrTemp.Text = TittleHead.Text
                    Me.Close()

                    SqlConnection.ClearAllPools()
                    MenueFrm.Timer1.Enabled = True
                Else

                    SqlConnection.ClearAllPools()
                    VoucherChaingeTimer.Enabled = True

                End If
            End If

            If RadioDirectPrint.Checked = True Then

                InvoiceQPFrm.VoucherType.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                InvoiceQPFrm.VcNameTxt.Text = TittleHead.Text
                InvoiceQPFrm.VcNoTxt.Text = VcNoTxt.Text
                InvoiceQPFrm.ProjectReferNo.Text = ProjectRefLbl.Text
                InvoiceQPFrm.partytxt.Text = PartyMain.Text
                InvoiceQPFrm.StockLocationtxt.Text = StkLocCombo.Text
                InvoiceQPFrm.Timer1.Enabled = True
                InvoiceQPFrm.Show()
                InvoiceQPFrm.TopMost = True
            End If
            ' The quick print form is only shown here; no voucher fields are passed to it from
            ' this handler.
            If RadioQuickPrint.Checked = True Then

                InvQuickPrintFrm.Show()
                InvQuickPrintFrm.TopMost = True
            End If

Preet:
            ' As with the jimmy label, Err.Number is 0 when the print steps finish normally, so a
            ' message appears only after an error.
            If Err.Number <> 0 Then MsgBox(Err.Description)

        End If


        ' The early exits on a lock or a total mismatch also hide GrpMOP, but the
        ' TryCollectingInfo exit does not. The save button is not re-enabled on this path.
        GrpMOP.Visible = False

    End Sub

End Class
