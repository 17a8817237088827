' Posts a voucher's accounting entries from this form into SQL Server ledger tables.
' PostExtraAccounts walks LedgerVoucherTBLDataGridView and, for each grid row, writes one
' LedgerVoucherTBL record plus a mirrored credit and debit pair in LedgerMainTBL.
' OpeningLedPosting writes a single debit to the "Opening" ledger for "Opening Stock" vouchers.
' DutyAndTaxPosting writes one "DUTY AND TAXES" line whose side depends on the voucher type. All
' three methods read shared form state: the voucher type in column 1 of the current
' VoucherSettingTBLDataGridView row, the voucher number, date, user, branch and reference. A
' current row in that grid is therefore a precondition for each of them.
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form


    '-----------Post Extra Accounts  --------- 
    Private Function PostExtraAccounts() As String

        ' Val returns 0 for empty or non-numeric text, so in those cases, as well as for a real
        ' zero, nothing is posted and no connection is opened. The function then returns Nothing.
        If Val(ExtraAcAmt.Text) = 0 Then Exit Function

        ' The grid column layout used below is: 8 credit ledger, 9 debit ledger, 10 and 11 credit
        ' group and under, 13 amount, 16 and 17 debit group and under, 18 cheque number, 19
        ' extra-account calculation. With zero rows the connections are still opened and closed.
        Dim rowCount As Integer = LedgerVoucherTBLDataGridView.RowCount

        ' All three connections must be closed on entry, because Open throws on a connection that
        ' is already open. They are opened once and closed only after the loop finishes, even
        ' when an insert throws.
        Try
        ConnectExraAccMain.Open()
        ConnectExraAccA.Open()
        ConnectExraAccB.Open()
        For RowI As Integer = 0 To rowCount - 1
            Dim currentRow As DataGridViewRow = LedgerVoucherTBLDataGridView.Rows(RowI)
            ' Each row gets its own transaction. If three rows are posted and the second throws,
            ' the first row stays committed, the loop stops, and the Finally block closes the
            ' connections.
            Using tranExraAcc As SqlTransaction = ConnectExraAccMain.BeginTransaction()

            'INSERT INTO LedgerVoucherTBL'
            Using cmdExraAccMain As New SqlCommand("
            INSERT INTO LedgerVoucherTBL (
                LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo,
                LedSinDebitLedger, LedSinCreditLedger, LedSinGroup, LedSinUnder,
                LedSinAmount, LedSinUser, LedSingGroupLed2, LedSingUnderLed2,
                LedSingChqNo, LedSinExtraAccCalc
            ) VALUES (
                @VoucherName, @VoucherType, @Branch, @VoucherNo,
                @DebitLedger, @CreditLedger, @Group, @Under,
                @Amount, @User, @Group2, @Under2,
                @ChqNo, @ExtraAccCalc)", ConnectExraAccMain, tranExraAcc)

                With cmdExraAccMain.Parameters
                    .AddWithValue("@VoucherName", TittleHead.Text)
                    ' This is the same voucher-type cell that OpeningLedPosting and
                    ' DutyAndTaxPosting use to choose what to post.
                    .AddWithValue("@VoucherType", VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
                    .AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    .AddWithValue("@VoucherNo", VcNoTxt.Text)
                    ' The debit and credit ledgers are taken from cells 9 and 8. The two
                    ' LedgerMainTBL inserts below reuse these cells, swapped by side.
                    .AddWithValue("@DebitLedger", currentRow.Cells(9).Value)
                    .AddWithValue("@CreditLedger", currentRow.Cells(8).Value)
                    .AddWithValue("@Group", currentRow.Cells(10).Value)
                    .AddWithValue("@Under", currentRow.Cells(11).Value)
                    .AddWithValue("@Amount", currentRow.Cells(13).Value)
                    .AddWithValue("@User", UserLbL.Text)
                    .AddWithValue("@Group2", currentRow.Cells(16).Value)
                    .AddWithValue("@Under2", currentRow.Cells(17).Value)
                    ' This insert takes the cheque number from grid cell 18. Both LedgerMainTBL
                    ' lines instead take it from ReferMain.Text.
                    .AddWithValue("@ChqNo", currentRow.Cells(18).Value)
                    .AddWithValue("@ExtraAccCalc", currentRow.Cells(19).Value)
                End With

                ' One transaction on the main connection spans the three inserts of a row, so a
                ' row whose insert throws keeps none of its records. An insert that returns a
                ' count other than 1 is only reported.
                If cmdExraAccMain.ExecuteNonQuery() <> 1 Then MsgBox("Error inserting LedgerVoucherTBL")
            End Using

            'insert into  LedgerMainTBL CR' 
            Using cmdExraIRAMain As New SqlCommand("
            INSERT INTO LedgerMainTBL (
                LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo,
                LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords,
                LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus,
                LedUser, LedBank, LedChqNo, LedChqDate, LedIdendify, Ledger2
            ) VALUES (
                @VoucherName, @VoucherType, @Branch, @Date, @VoucherNo, @SNo,
                @LedgerName, @Dr, @Cr, @Balance, @Narration, @Inwords,
                @Group, @Under, @SettledAmt, @BalanceAmt, @Status,
                @User, @Bank, @ChqNo, @ChqDate, @Idendify, @Ledger2)", ConnectExraAccMain, tranExraAcc)

                With cmdExraIRAMain.Parameters
                    .AddWithValue("@VoucherName", TittleHead.Text)
                    .AddWithValue("@VoucherType", VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
                    .AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    .AddWithValue("@Date", DatePicMain.Value)
                    .AddWithValue("@VoucherNo", VcNoTxt.Text)
                    .AddWithValue("@SNo", 0)
                    ' This is the credit half of the pair. For a row with credit ledger X, debit
                    ' ledger Y and amount 500, it writes LedgerName X, Dr 0, Cr 500, and Ledger2 Y
                    ' as the counterpart.
                    .AddWithValue("@LedgerName", currentRow.Cells(8).Value) 'credit
                    .AddWithValue("@Dr", 0)
                    .AddWithValue("@Cr", currentRow.Cells(13).Value)  'amount
                    .AddWithValue("@Balance", 0)
                    .AddWithValue("@Narration", "Extra Accounts")
                    .AddWithValue("@Inwords", "")
                    .AddWithValue("@Group", currentRow.Cells(10).Value) 'credit group
                    .AddWithValue("@Under", currentRow.Cells(11).Value)
                    .AddWithValue("@SettledAmt", 0)
                    .AddWithValue("@BalanceAmt", 0)
                    .AddWithValue("@Status", "0")
                    .AddWithValue("@User", UserLbL.Text)
                    .AddWithValue("@Bank", "")
                    ' The date and cheque date are both DatePicMain.Value, and the reference comes
                    ' from the form, not from the grid row.
                    .AddWithValue("@ChqNo", ReferMain.Text)
                    .AddWithValue("@ChqDate", DatePicMain.Value)
                    .AddWithValue("@Idendify", "NormalAccounts")
                    .AddWithValue("@Ledger2", currentRow.Cells(9).Value) 'debit
                End With

                ' A count other than 1 only shows a message box. The row still goes on to commit.
                If cmdExraIRAMain.ExecuteNonQuery() <> 1 Then MsgBox("Error inserting LedgerMainTBL CR")
            End Using

            'insert into  LedgerMainTBL DR'
            Using cmdExraIRAMainDr As New SqlCommand("
            INSERT INTO LedgerMainTBL (
                LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo,
                LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords,
                LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus,
                LedUser, LedBank, LedChqNo, LedChqDate, LedIdendify, Ledger2
            ) VALUES (
                @VoucherName, @VoucherType, @Branch, @Date, @VoucherNo, @SNo,
                @LedgerName, @Dr, @Cr, @Balance, @Narration, @Inwords,
                @Group, @Under, @SettledAmt, @BalanceAmt, @Status,
                @User, @Bank, @ChqNo, @ChqDate, @Idendify, @Ledger2)", ConnectExraAccMain, tranExraAcc)

                With cmdExraIRAMainDr.Parameters
                    .AddWithValue("@VoucherName", TittleHead.Text)
                    .AddWithValue("@VoucherType", VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
                    .AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    .AddWithValue("@Date", DatePicMain.Value)
                    .AddWithValue("@VoucherNo", VcNoTxt.Text)
                    .AddWithValue("@SNo", 0)
                    ' This is the debit half, mirroring the credit line. In the same example it
                    ' writes LedgerName Y, Dr 500, Cr 0 and Ledger2 X, with the group and under
                    ' taken from cells 16 and 17 instead of 10 and 11.
                    .AddWithValue("@LedgerName", currentRow.Cells(9).Value) 'debit
                    .AddWithValue("@Dr", currentRow.Cells(13).Value) 'amount
                    .AddWithValue("@Cr", 0)
                    .AddWithValue("@Balance", 0)
                    .AddWithValue("@Narration", "Extra Accounts")
                    .AddWithValue("@Inwords", "")
                    .AddWithValue("@Group", currentRow.Cells(16).Value) 'debit group
                    .AddWithValue("@Under", currentRow.Cells(17).Value)
                    .AddWithValue("@SettledAmt", 0)
                    .AddWithValue("@BalanceAmt", 0)
                    .AddWithValue("@Status", "0")
                    .AddWithValue("@User", UserLbL.Text)
                    .AddWithValue("@Bank", "")
                    .AddWithValue("@ChqNo", ReferMain.Text)
                    .AddWithValue("@ChqDate", DatePicMain.Value)
                    .AddWithValue("@Idendify", "NormalAccounts")
                    .AddWithValue("@Ledger2", currentRow.Cells(8).Value) 'credit
                End With

                If cmdExraIRAMainDr.ExecuteNonQuery() <> 1 Then MsgBox("Error inserting LedgerMainTBL DR")
            End Using

            ' The commit is reached only if none of the three inserts threw. A Using block left
            ' without it disposes the transaction, which rolls back that row's inserts.
            tranExraAcc.Commit()
            End Using
        Next
        Finally
        ' ConnectExraAccA and ConnectExraAccB are opened and closed together with the main
        ' connection.
        ConnectExraAccMain.Close()
        ConnectExraAccA.Close()
        ConnectExraAccB.Close()
        End Try

    End Function

    Private Function OpeningLedPosting() As String

        ' Only an "Opening Stock" voucher type posts here. For any other type the function does
        ' nothing and returns Nothing.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then

            ' A single insert on connection3, without a transaction. It debits the fixed "Opening"
            ' ledger and names the party as the counterpart in Ledger2.
            Dim SqlOPL As New SqlCommand("insert into LedgerMainTBL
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
@LLedger2)", connection3)

            SqlOPL.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            SqlOPL.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            SqlOPL.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' SqlDbType.Date keeps only the date part of the picker value, so any time of day is
            ' dropped.
            SqlOPL.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            ' The text is converted to an integer when the command executes. A voucher number that
            ' is not a whole number therefore makes ExecuteNonQuery throw rather than store a
            ' value.
            SqlOPL.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            SqlOPL.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            SqlOPL.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Opening"
            ' Unlike the other two methods, there is no zero check here. "1500.75" posts a debit
            ' of 1500.75, and empty text posts a debit of 0.
            SqlOPL.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text)
            SqlOPL.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
            SqlOPL.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            SqlOPL.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
            SqlOPL.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            SqlOPL.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Opening"
            SqlOPL.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Opening"
            SqlOPL.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            SqlOPL.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
            SqlOPL.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            SqlOPL.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            SqlOPL.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            SqlOPL.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            SqlOPL.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            SqlOPL.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            ' The party text goes into Ledger2 as the counterpart of the "Opening" debit.
            SqlOPL.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text

            ' Closing first lets Open succeed whatever state an earlier use left the connection
            ' in. Open on an already-open connection throws.
            If connection3.State = ConnectionState.Open Then
                connection3.Close()
            End If
            connection3.Open()
            ' Exactly one inserted row counts as success and is silent. Any other count shows
            ' "Error", and the connection is still closed afterwards.
            If (SqlOPL.ExecuteNonQuery() = 1) Then
            Else
                MsgBox("Error")
            End If
            connection3.Close()
        End If

    End Function
    Private Function DutyAndTaxPosting() As String

        ' Both conditions must hold: the setting on MdiMainFrm must read exactly "Enable", and the
        ' tax must parse to a nonzero value. A negative tax such as "-20" passes the check and is
        ' posted as a negative amount.
        If MdiMainFrm.DutyAndTaxesPostingTextBox.Text = "Enable" And Val(TotalTaxTxt.Text) <> 0 Then
            ' "Sales" and "Purchase Return" put the tax on the credit side. The block at 345
            ' handles the debit-side types. The type strings are distinct, so at most one tax line
            ' is written per call.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                ' This table layout fills ProjectOrWIPRef instead of Ledger2, so the tax line
                ' carries a project reference and no counterpart ledger.
                Dim SqlTax As New SqlCommand("insert into LedgerMainTBL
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
ProjectOrWIPRef)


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
@LProjectOrWIPRef)", con18)

                SqlTax.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                SqlTax.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                SqlTax.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                SqlTax.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                SqlTax.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                SqlTax.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                SqlTax.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "DUTY AND TAXES"
                SqlTax.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                ' The tax becomes the credit amount. For example, a TotalTaxTxt of "180" gives Cr
                ' 180 and Dr 0.
                SqlTax.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(TotalTaxTxt.Text)
                SqlTax.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                SqlTax.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                ' The tax line is always filed under the fixed group "Current Liabilities", under
                ' "Liabilities", whatever the voucher.
                SqlTax.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                SqlTax.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                SqlTax.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                SqlTax.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                SqlTax.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                SqlTax.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                SqlTax.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                SqlTax.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                SqlTax.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text

                ' Same reset-then-open pattern as connection3 in OpeningLedPosting, so a
                ' connection left open does not make Open throw.
                If con18.State = ConnectionState.Open Then
                    con18.Close()
                End If
                con18.Open()
                ' Success is silent. Any row count other than 1 shows a generic "Error" and
                ' posting carries on.
                If (SqlTax.ExecuteNonQuery() = 1) Then

                Else
                    MsgBox("Error")
                End If
                con18.Close()
            End If

            ' "Purchase" and "Sales Return" post the same line with the sides swapped. For
            ' example, a tax of 180 gives Dr 180 and Cr 0.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                Dim SqlTax As New SqlCommand("insert into LedgerMainTBL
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
ProjectOrWIPRef)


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
@LProjectOrWIPRef)", con18)

                SqlTax.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                SqlTax.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                SqlTax.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                SqlTax.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                SqlTax.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                SqlTax.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                SqlTax.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "DUTY AND TAXES"
                ' The debit side receives the tax here, while the credit is fixed at 0. This is
                ' the mirror of the credit posting at 317.
                SqlTax.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(TotalTaxTxt.Text)
                SqlTax.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                SqlTax.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                SqlTax.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                SqlTax.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                SqlTax.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                SqlTax.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                SqlTax.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                SqlTax.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                SqlTax.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                SqlTax.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                SqlTax.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                SqlTax.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


                ' The same close-if-open guard as the credit branch, because both branches share
                ' con18.
                If con18.State = ConnectionState.Open Then
                    con18.Close()
                End If
                con18.Open()
                ' Only a count of exactly 1 is silent. Anything else shows "Error" and then the
                ' connection is closed.
                If (SqlTax.ExecuteNonQuery() = 1) Then
                Else
                    MsgBox("Error")
                End If
                con18.Close()
            End If
        End If

    End Function

End Class
