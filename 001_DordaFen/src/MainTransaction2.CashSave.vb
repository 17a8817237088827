' Saves a cash-settled voucher from the transaction form. It first normalises the payment amounts
' and refuses dates on or before a locked statement date. It then calls a fixed sequence of
' posting routines on this form and writes its own pair of settled ledger rows. The voucher type
' in the current row of VoucherSettingTBLDataGridView chooses those rows: Purchase and Sales
' Return credit the cash account, while Sales and Purchase Return debit it. Afterwards it stores
' the voucher number in VoucherSettingTBL for the voucher name and branch, then opens a print or
' preview form or moves on without printing. State passes through form controls and shared
' connection objects rather than through parameters.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Partial Public Class MainTransaction2

    ''' <summary>
    ''' Entry point for a cash save. Apart from the two message-box rules and the blank-paid
    ''' default, it checks no result from the posting routines it calls, so a failure partway
    ''' through leaves the earlier steps done.
    ''' </summary>
    Private Sub CashSaveBtn_Click(sender As Object, e As EventArgs) Handles CashSaveBtn.Click
        ' Builds a composite format string from the company decimal setting. For example, if the
        ' setting held N2, the pattern would be "{0:N2}", and 1234.5 would format as "1,234.50".
        Dim CurrencyDelimita As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        ' Each amount box is reformatted to the configured decimals and then has its group
        ' separators removed. With the N2 example, "1234.5" becomes "1,234.50" and then "1234.50",
        ' so later Val calls read the full number instead of stopping at the first comma.
        If MOPBalAmtTxt.Text <> "" Then
            MOPBalAmtTxt.Text = String.Format(CurrencyDelimita, CDbl(MOPBalAmtTxt.Text))
            MOPBalAmtTxt.Text = MOPBalAmtTxt.Text.Replace(",", String.Empty)
        End If

        If MOPPaidAmtTxt.Text <> "" Then
            ' Only the paid amount is tested with IsNumeric. On failure the handler exits before
            ' the lock check, so nothing is posted and the button stays enabled.
            If Not IsNumeric(MOPPaidAmtTxt.Text) Then
                MsgBox("Enter a valid amount.")
                Exit Sub
            End If
            MOPPaidAmtTxt.Text = String.Format(CurrencyDelimita, CDbl(MOPPaidAmtTxt.Text))
            MOPPaidAmtTxt.Text = MOPPaidAmtTxt.Text.Replace(",", String.Empty)
        End If

        If MOPBillAmtTxt.Text <> "" Then
            MOPBillAmtTxt.Text = String.Format(CurrencyDelimita, CDbl(MOPBillAmtTxt.Text))
            MOPBillAmtTxt.Text = MOPBillAmtTxt.Text.Replace(",", String.Empty)
        End If
        ' The reference is copied before the lock check. The ledger rows below send ReferMain.Text
        ' as the cheque-number column.
        ReferMain.Text = Referance2txt.Text

        ' Saving is blocked only when the status text is exactly "Locked" and the voucher date is
        ' on or before the lock date. Both picker values carry a time of day, but only the date
        ' parts take part in the comparison.
        If LedStatementLockStatusTextBox.Text = "Locked" And DatePicMain.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
            ' Nothing is posted on this path. The amount boxes have already been reformatted, and
            ' the handler still falls through to hide GrpMOP at the end.
            MsgBox("Cant save on this date, Statement locked on this account.")
        Else

            ' The wait cursor and disabled button cover the whole posting run. This handler
            ' re-enables the button only on the TryCollectingInfo failure path below.
            Me.Cursor = Cursors.WaitCursor
            CashSaveBtn.Enabled = False
            ' For a new voucher, with Alter unchecked, the time picker is stamped with the current
            ' time. When altering, the stored time is kept.
            If Alter.Checked = False Then
                TimePicMain.Value = DateTime.Now
            End If
            ' The QR button's handler is reused here when the company setting reads exactly
            ' "Enabled". It runs before any record is written.
            If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
                QrBtn_Click(sender, e)
            End If
            ' A blank paid amount is taken as full payment. For example, if the bill box holds
            ' "500.00" and paid is blank, paid becomes "500.00" and the balance becomes "0".
            If MOPPaidAmtTxt.Text = "" Then
                MOPPaidAmtTxt.Text = MOPBillAmtTxt.Text
                MOPBalAmtTxt.Text = "0"
            End If
            ' If TryCollectingInfo returns False, the cursor and button are restored and the
            ' handler exits before any posting routine runs. The QR step and the blank-paid
            ' default above have already taken effect.
            If TryCollectingInfo() = False Then
                Me.Cursor = Cursors.Default
                CashSaveBtn.Enabled = True
                Exit Sub
            End If
            ' These routines run in this fixed order on every save that passes the checks,
            ' whatever the voucher type. None returns a value that this handler inspects.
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

            ' This branch and the Sales branch below test disjoint type names, so a voucher runs
            ' at most one of them. Any other type posts neither pair of party and cash rows.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then

                PurchaseAccPosting()

                ' First row, for the party ledger. Debit, credit and settled amount all equal the
                ' net bill amount, the balance fields are 0 and the status is "Settled". The bill
                ' is therefore recorded as paid in full at once, under group Supplier, class
                ' Liabilities.
                Dim Command As New SqlCommand("insert into LedgerMainTBL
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
@LLedEmployee)", Connection4)
                Command.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Command.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Command.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Command.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                ' The voucher number text goes into an Int parameter. It is converted only when
                ' the command executes, so a non-numeric value fails there, not here.
                Command.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                Command.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Command.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
                ' Val reads leading numeric characters and returns 0 when there are none. For
                ' example, Val("1250.75") gives 1250.75, while Val("") gives 0, which would post
                ' zero amounts.
                Command.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Command.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Command.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Command.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Supplier"
                Command.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                Command.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Command.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Command.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Command.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Command.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Command.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Command.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                Command.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

                ' Closing first, if the connection is already open, ensures Open is never called
                ' on an open connection. Each insert therefore runs on a freshly opened
                ' Connection4.
                If Connection4.State = ConnectionState.Open Then Connection4.Close()
                Connection4.Open()
                ' Any affected-row count other than 1 shows a bare "Error" message, but the
                ' handler continues, and the cash row below is still inserted.
                If Command.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                Connection4.Close()
                ' Second row, for the cash account chosen in MOPCashAccCombo. It carries only a
                ' credit of the net amount, because cash goes out for a purchase or sales return.
                ' The party name goes into Ledger2 as the contra ledger, in place of the employee
                ' column used in the party row.
                Dim command2 As New SqlCommand("insert into LedgerMainTBL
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
@LLedger2)", Connection5)
                command2.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                command2.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                command2.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                command2.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                command2.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                command2.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                command2.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = MOPCashAccCombo.Text
                command2.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                command2.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                command2.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                command2.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                command2.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                command2.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                command2.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                command2.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                command2.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                command2.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                command2.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                command2.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

                ' Same close-then-open pattern as the party row, on the separate Connection5.
                If Connection5.State = ConnectionState.Open Then Connection5.Close()
                Connection5.Open()
                If command2.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                Connection5.Close()

                ' Round-off posting follows only after both the party row and the cash row have
                ' been attempted.
                RoundOffPurchaseAccPosting()
            End If


            ' Mirror of the purchase branch. Here the party row is filed under group Customer,
            ' class Assets, and the cash row is debited, because cash comes in for a sale or
            ' purchase return.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                SalesAccPosting()

                ' As in the purchase branch, this party row is fully settled, with Dr, Cr and
                ' settled amount all equal to the net bill and the balance fields at 0.
                Dim Command As New SqlCommand("insert into LedgerMainTBL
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
@LLedEmployee)", Connection4)
                Command.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Command.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Command.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Command.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                Command.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                Command.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Command.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
                Command.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Command.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Command.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Command.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Customer"
                Command.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                Command.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Command.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Command.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Command.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Command.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Command.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Command.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Command.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                Command.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text

                If Connection4.State = ConnectionState.Open Then Connection4.Close()
                Connection4.Open()
                If Command.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                Connection4.Close()
                Dim command2 As New SqlCommand("insert into LedgerMainTBL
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
@LLedger2)", Connection5)
                command2.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                command2.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                command2.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                command2.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                command2.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                command2.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                command2.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = MOPCashAccCombo.Text
                ' Debit-only cash row: for example, a net bill of "750.00" posts LedDr 750 and
                ' LedCr 0 against the selected cash account.
                command2.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                command2.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                command2.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                command2.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Cash"
                command2.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                command2.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                command2.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                command2.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                command2.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                command2.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                command2.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                command2.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                command2.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

                If Connection5.State = ConnectionState.Open Then Connection5.Close()
                Connection5.Open()
                If command2.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                Connection5.Close()

                ' The sales-side round-off runs after the two rows, matching the order used in the
                ' purchase branch.
                RoundOffSalesAccPosting()
            End If

            ' These postings run for every voucher type, including types that matched neither
            ' branch above.
            FixedAssetsPosting()
            CunsumablesPosting()
            DutyAndTaxPosting()

            UpdatePricelistPosting()

            ' A new voucher updates both LastVcNoB and LastINVNo for this voucher name and branch.
            ' An alteration updates only LastINVNo. Both updates store the text of VcNoTxt as
            ' given.
            If Alter.Checked = False Then
                ' The connection string is rebuilt from Form1.DTConText on each save, with Persist
                ' Security Info appended.
                con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con15.State = ConnectionState.Open Then con15.Close()
                con15.Open()
                cmd15 = con15.CreateCommand
                cmd15.CommandType = CommandType.Text

                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
                cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text)
                cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd15.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
                cmd15.ExecuteNonQuery()
                con15.Close()

                ' A second connection object carries the LastINVNo update as a separate statement.
                ' The two updates are not combined.
                con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con16.State = ConnectionState.Open Then con16.Close()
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

                ' Alteration path: only LastINVNo is written here. LastVcNoB keeps whatever value
                ' it already had.
                con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con16.State = ConnectionState.Open Then con16.Close()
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


            ' The party-balance button handler is reused once all posting and number updates are
            ' finished.
            PartyBal_Click(sender, e)

            Me.Cursor = Cursors.Default

            ' Multi_KOT runs before any print form opens, and it runs whichever print route is
            ' taken.
            Multi_KOT()
            ' An empty PrintTypeTxt selects the print route by the exact text in
            ' PrintModeTextBox1. Otherwise the route follows the radio buttons. The text
            ' comparisons are exact, so an unmatched mode text opens no form.
            If PrintTypeTxt.Text = "" Then
                ' From here on, any runtime error jumps to PrintModeerror. The remaining print
                ' branches are skipped and the error is shown.
                On Error GoTo PrintModeerror
                ' The voucher's identity is copied into the invoice form's fields before its timer
                ' is enabled and the form is shown. This gives the timer the type, name, number,
                ' party and stock location to work from.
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

                ' Quick window print passes the same fields to InvoiceQPFrm and starts its Timer1
                ' in place of the preview timer.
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

                ' Both roll templates share RollPrint, which receives the chosen template name in
                ' TemplateTxt. Its Label1 is set to "1" after the form is shown.
                If PrintModeTextBox1.Text = "Quick Roll Invoice 01" Or PrintModeTextBox1.Text = "Quick Roll Invoice BH" Then
                    RollPrint.Show()
                    RollPrint.TopMost = True
                    RollPrint.TemplateTxt.Text = PrintModeTextBox1.Text
                    RollPrint.Label1.Text = "1"
                End If

                ' With Alter visible, this form closes and the menu form's timer is started.
                ' Otherwise VoucherChaingeTimer is enabled. Either way, all SQL connection pools
                ' are cleared first.
                If PrintModeTextBox1.Text = "Save Without Print" Then
                    If Alter.Visible = True Then
                        Me.Close()
                        SqlConnection.ClearAllPools()
                        MenueFrm.Timer1.Enabled = True
                    Else
                        SqlConnection.ClearAllPools()
                        VoucherChaingeTimer.Enabled = True
                    End If
                End If
' Execution also reaches this label by falling through after a normal run. Err.Number is then 0,
' so a message appears only when an error jumped here.
PrintModeerror:
                If Err.Number <> 0 Then MsgBox(Err.Description)
            Else
                ' Errors in the radio-button branch jump to PrintTypeerror, which likewise skips
                ' the rest and shows the error.
                On Error GoTo PrintTypeerror
                ' Each radio button is tested in its own If, in this order: preview, without
                ' print, direct print, quick print. Each checked button runs its branch.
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

                If RadioWithoutPrint.Checked = True Then
                    If Alter.Visible = True Then
                        ' Unlike the text-mode route, this branch passes the voucher name to
                        ' MenueFrm.VouvhrTemp before closing this form.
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
                ' Quick print only shows InvQuickPrintFrm and sets none of its fields from this
                ' form.
                If RadioQuickPrint.Checked = True Then
                    InvQuickPrintFrm.Show()
                    InvQuickPrintFrm.TopMost = True
                End If
PrintTypeerror:
                ' As with the other label, a normal fall-through arrives with Err.Number 0 and
                ' shows nothing.
                If Err.Number <> 0 Then MsgBox(Err.Description)
            End If
        End If
        ' Hiding the payment group runs after a completed save and after the locked-date message.
        ' It is skipped by both early Exit Sub returns.
        GrpMOP.Visible = False
    End Sub

End Class
