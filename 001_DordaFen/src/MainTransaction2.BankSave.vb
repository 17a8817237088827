' Saves a voucher settled against a bank ledger, all from one button handler. The handler formats
' the bank amount, rejects dates on or before a locked statement date, and then runs a fixed chain
' of posting routines. For Purchase and Sales Return vouchers it inserts a party row and a bank
' credit row into LedgerMainTBL. For Sales and Purchase Return vouchers it inserts a party row and
' a bank debit row. Each pair is followed by a round-off step. It then writes the voucher number
' back to VoucherSettingTBL and moves on to preview, printing or the next voucher, as the print
' settings choose.
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.Net.Mail

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save in one pass, with no transaction around the separate commands. Each
    ''' insert or update opens its own connection and commits on its own, so a failure part way
    ''' leaves the earlier rows in place. The shared connections connection4, connection5, con15 and
    ''' con16 are closed before reuse and closed again after each command.
    ''' </summary>
    Private Sub SaveBankBTN_Click(sender As Object, e As EventArgs) Handles SaveBankBTN.Click
        Dim formater As String
        ' Builds a composite format string from the decimal setting on MdiMainFrm. For example, if
        ' that box holds N2, the format becomes {0:N2}.
        formater = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' An empty amount skips both the check and the formatting and is left empty.
        If BankAmt.Text <> "" Then
            If Not IsNumeric(BankAmt.Text) Then
                MsgBox("Enter a valid amount.")
                Exit Sub
            End If
            ' Under a culture that groups digits with commas, N2 turns 1234.5 into 1,234.50. The
            ' next line strips the separators, giving 1234.50, so that Val and CDbl later read the
            ' full number. Val stops at the first comma, so it would read 1,234.50 as 1.
            BankAmt.Text = String.Format(formater, CDbl(BankAmt.Text))
            BankAmt.Text = BankAmt.Text.Replace(",", String.Empty)
        End If
        ' The reference is copied into ReferMain before posting because every ledger insert below
        ' takes its cheque number from ReferMain.
        ReferMain.Text = Referance2txt.Text
        ' The lock text is compared with "Locked", and that Boolean is then compared with True.
        ' VB's And evaluates both sides. A posting date equal to the lock date is also refused,
        ' because the test is less than or equal.
        If LedStatementLockStatusTextBox1.Text = "Locked" = True And PostDatedPicker.Value.Date <= LedStatementLockDateDateTimePicker1.Value.Date Then
            MsgBox("Cant save on this date, Statement locked on this account.")
        Else
            ' The button stays disabled while the chain runs, so a second click cannot post the
            ' same voucher twice. Within this method, only the failed-check path below turns it
            ' back on.
            Me.Cursor = Cursors.WaitCursor
            SaveBankBTN.Enabled = False
            ' A new voucher is stamped with the current time. When Alter is checked, the stored
            ' time is kept.
            If Alter.Checked = False Then
                TimePicMain.Value = Date.Now
            End If

            'Posting
            If MdiMainFrm.ComTransactionQRcodeTextBox.Text = "Enabled" Then
                ' The QR step runs before the info check, whenever the company setting reads
                ' exactly "Enabled".
                QrBtn_Click(sender, e)
            End If
            ' A False result stops the save before any posting routine runs. The button and cursor
            ' are restored so the user can correct the form and retry.
            If TryCollectingInfo() = False Then
                SaveBankBTN.Enabled = True
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' These routines run in this fixed order once per click, before the voucher-type
            ' ledger rows below. They share the form's controls, so anything one routine changes
            ' on the form can affect the ones after it.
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
            ' The voucher type comes from column 1 of the current settings row. CurrentRow must
            ' not be Nothing here. VB's Or checks both comparisons.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then

                PurchaseAccPosting()

                Dim Reg5 As SqlClient.SqlCommand
                ' Party row for Purchase or Sales Return, filed under Supplier and Liabilities.
                ' Debit, credit and settled amount all take the net bill amount, and balance is 0,
                ' with status Settled. For a net of 500 the row reads Dr 500, Cr 500, settled 500,
                ' balance 0.
                Reg5 = New SqlClient.SqlCommand("insert into LedgerMainTBL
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
                Reg5.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Reg5.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Reg5.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Reg5.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostDatedPicker.Value
                ' The voucher number text goes into an Int parameter and is converted when the
                ' command runs, so the text must be a whole number.
                Reg5.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                ' The serial number is passed as the text "0" and converted to the integer 0 for
                ' the Int column.
                Reg5.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Reg5.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
                ' Val reads the leading numeric part of the text. "1234.50" gives 1234.5, and
                ' empty or non-numeric text gives 0.
                Reg5.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg5.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg5.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Reg5.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Reg5.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Reg5.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Supplier"
                Reg5.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                Reg5.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg5.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Reg5.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Reg5.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Reg5.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Reg5.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Reg5.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Reg5.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                Reg5.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text
                ' An open connection is closed first, because calling Open on an already open
                ' SqlConnection throws.
                If connection4.State = ConnectionState.Open Then
                    connection4.Close()
                End If
                connection4.Open()
                ' Only exactly one affected row counts as success. Any other count shows a generic
                ' message, but the handler still goes on to the bank row and the rest of the
                ' chain.
                If Reg5.ExecuteNonQuery() = 1 Then
                Else
                    MsgBox("Error")
                End If
                connection4.Close()

                Dim Reg51 As SqlClient.SqlCommand
                ' Bank row for the same voucher, sent over connection5. BankCmb is the ledger; it
                ' is credited with the net amount and debit is 0. Ledger2 carries the party name
                ' in place of the employee column, which links this row back to its counterpart.
                ' Status is "0" and settled amount is 0, unlike the party row.
                Reg51 = New SqlClient.SqlCommand("insert into LedgerMainTBL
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
                Reg51.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Reg51.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Reg51.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Reg51.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostDatedPicker.Value
                Reg51.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                Reg51.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Reg51.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = BankCmb.Text
                Reg51.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                Reg51.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg51.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Reg51.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Reg51.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Reg51.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Bank"
                Reg51.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                Reg51.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                Reg51.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Reg51.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                Reg51.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Reg51.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Reg51.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Reg51.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Reg51.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                Reg51.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

                If connection5.State = ConnectionState.Open Then
                    connection5.Close()
                End If
                connection5.Open()
                If Reg51.ExecuteNonQuery() = 1 Then


                Else

                    MsgBox("Error")

                End If
                connection5.Close()
                ' The round-off step runs only after both purchase-side rows have been inserted.
                RoundOffPurchaseAccPosting()


            End If

            ' This branch mirrors the purchase branch for Sales and Purchase Return, with the bank
            ' side reversed. The party is filed under Customer and Assets, and the bank is debited
            ' instead of credited. The two type tests cover disjoint values, so at most one branch
            ' runs.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                SalesAccPosting()
                Dim Reg6 As SqlClient.SqlCommand
                Reg6 = New SqlClient.SqlCommand("insert into LedgerMainTBL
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
                ' Customer party row. As on the purchase side, Dr, Cr and settled amount all hold
                ' the net bill amount, and status is Settled.
                Reg6.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Reg6.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Reg6.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Reg6.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostDatedPicker.Value
                Reg6.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                Reg6.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Reg6.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = PartyMain.Text
                Reg6.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg6.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg6.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Reg6.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Reg6.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Reg6.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Customer"
                Reg6.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                Reg6.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg6.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Reg6.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Settled"
                Reg6.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Reg6.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Reg6.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Reg6.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Reg6.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                Reg6.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = EmployeeTxt.Text
                If connection4.State = ConnectionState.Open Then
                    connection4.Close()
                End If
                connection4.Open()
                If Reg6.ExecuteNonQuery() = 1 Then
                Else
                    MsgBox("Error")
                End If
                connection4.Close()

                Dim Reg7 As SqlClient.SqlCommand
                ' Bank row for a sale. For a net of 500 the bank ledger gets Dr 500 and Cr 0, with
                ' the party name in Ledger2.
                Reg7 = New SqlClient.SqlCommand("insert into LedgerMainTBL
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
                Reg7.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                Reg7.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                Reg7.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                Reg7.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostDatedPicker.Value
                Reg7.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                Reg7.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                Reg7.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = BankCmb.Text
                Reg7.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
                Reg7.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                Reg7.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                Reg7.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
                Reg7.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                Reg7.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Bank"
                Reg7.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"
                Reg7.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                Reg7.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                Reg7.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                Reg7.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                Reg7.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                Reg7.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                Reg7.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                Reg7.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

                Reg7.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

                If connection5.State = ConnectionState.Open Then
                    connection5.Close()
                End If
                connection5.Open()
                If Reg7.ExecuteNonQuery() = 1 Then

                Else

                    MsgBox("Error")

                End If
                connection5.Close()

                ' The round-off step follows both sales-side inserts, just as its purchase
                ' counterpart does above.
                RoundOffSalesAccPosting()
            End If


            ' These four routines run for every voucher type, including types that match neither
            ' branch above.
            FixedAssetsPosting()
            CunsumablesPosting()
            DutyAndTaxPosting()
            UpdatePricelistPosting()
            ' A new voucher moves both counters, LastVcNoB and LastINVNo, to the saved number. An
            ' altered voucher updates only LastINVNo. Either way the row is picked by voucher name
            ' and branch.
            If Alter.Checked = False Then
                ' The connection string is rebuilt from Form1's text box on each save, with
                ' Persist Security Info appended.
                con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con15.State = ConnectionState.Open Then
                    con15.Close()
                End If
                con15.Open()
                cmd15 = con15.CreateCommand
                cmd15.CommandType = CommandType.Text
                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
                ' AddWithValue sends the number as text, and SQL Server converts it to the
                ' column's type when it updates the row.
                cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text)
                cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                cmd15.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
                cmd15.ExecuteNonQuery()
                con15.Close()
                con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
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
                con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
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



            'End Posting

            PartyBal_Click(sender, e)

            ' The cursor is reset once posting ends and before the print step, which may open
            ' other forms.
            Me.Cursor = Cursors.Default

            Multi_KOT()
            ' An empty print type means the saved print mode text decides the output. Otherwise
            ' the radio buttons on this form decide.
            If PrintTypeTxt.Text = "" Then
                ' From here, a runtime error jumps to salah, skips the rest of the print step and
                ' is shown. The voucher is already posted by then.
                On Error GoTo salah
                ' The invoice form's fields are filled before its timer is enabled and the form is
                ' shown, so they already hold this voucher when the timer starts.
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
                '------------------------------------Quick Roll----------------
                If PrintModeTextBox1.Text = "Quick Roll Invoice 01" Or PrintModeTextBox1.Text = "Quick Roll Invoice BH" Then
                    RollPrint.Show()
                    RollPrint.TopMost = True
                    RollPrint.TemplateTxt.Text = PrintModeTextBox1.Text
                    RollPrint.Label1.Text = "1"
                End If
                ' With Alter visible, this form closes and the menu is given the voucher name,
                ' then the menu timer is started. Otherwise this form stays open and its own
                ' voucher-change timer is started. Both paths clear every SqlClient connection
                ' pool.
                If PrintModeTextBox1.Text = "Save Without Print" Then
                    If Alter.Visible = True Then
                        MenueFrm.VouvhrTemp.Text = TittleHead.Text
                        ' Close does not end this method, so the pool clearing and timer start on
                        ' the next lines still run.
                        Me.Close()
                        SqlConnection.ClearAllPools()
                        MenueFrm.Timer1.Enabled = True
                    Else
                        SqlConnection.ClearAllPools()
                        VoucherChaingeTimer.Enabled = True
                    End If
                End If
' Normal flow also reaches this label, so only a nonzero Err.Number, which means an error was
' raised, shows a message.
salah:
                If Err.Number <> 0 Then MsgBox(Err.Description)
            Else
                ' Runtime errors in the radio-driven print step jump to salah2 and are shown.
                On Error GoTo salah2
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
                ' The quick print form is only shown; unlike the other print targets, no voucher
                ' fields are passed to it here.
                If RadioQuickPrint.Checked = True Then

                    InvQuickPrintFrm.Show()
                    InvQuickPrintFrm.TopMost = True
                End If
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
' As with salah, this label is reached on both paths, and the message appears only when an error
' was raised.
salah2:
                If Err.Number <> 0 Then MsgBox(Err.Description)
            End If
        End If

        ' Hiding the group runs on the locked-date path and after a full save. The early exits for
        ' an invalid amount or a failed info check skip it.
        GrpMOP.Visible = False

    End Sub
End Class
