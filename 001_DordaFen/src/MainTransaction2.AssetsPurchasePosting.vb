' Writes double-entry ledger rows into LedgerMainTBL from the voucher currently shown on the
' MainTransaction2 form. FixedAssetsPosting walks every row of the transactions grid and, for each
' row marked as a fixed asset, inserts a debit and a credit of the same amount. Which side the
' asset ledger takes depends on the selected voucher type. PurchaseAccPosting inserts a single
' debit for the bill's net amount minus tax. Both methods read the voucher header from form
' controls: title, branch, date, number, user, reference, project. Each insert opens its own
' connection (con20, con21 or connection3) and closes it again, so every row commits by itself.
Imports System.Data.SqlClient
Imports QRCoder

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For Sales and Purchase Return vouchers, the asset ledger is credited and the voucher-type
    ''' ledger is debited under Direct Income. For Purchase and Sales Return vouchers, the asset
    ''' ledger is debited and the voucher-type ledger is credited under Direct Expenses. Any other
    ''' voucher type writes nothing and leaves the transactions binding source where it was.
    ''' </summary>
    Private Function FixedAssetsPosting() As String


        ' The voucher type is read from column 1 of the selected voucher-setting row. The same
        ' cell is compared again inside the loop to choose the posting direction.
        If (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return") Then
            Dim RCount As Integer
            ' RCount is one more than the grid row count, and the loop runs to RCount - 1, so
            ' there is exactly one pass per grid row. For example, 3 grid rows give RCount 4 and
            ' passes 1 to 3.
            RCount = TransactionsTBLDataGridView.RowCount + 1
            TransactionsTBLBindingSource.MoveFirst()
            Dim init As Integer

            ' Each pass reads TransactionsTBLDataGridView.CurrentRow and then advances the binding
            ' source. This relies on the grid's current row following the binding source position,
            ' which starts at the first row because of the MoveFirst just above.
            For init = 1 To Val(RCount) - 1


                ' Only rows whose column 19 holds exactly "FIXED ASSET" are posted. Other rows are
                ' skipped but still advance the position at the bottom of the loop.
                If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "FIXED ASSET" Then

                    'fixed

                    If (VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return") Then

                        ' First leg for Sales and Purchase Return: a credit to the ledger named in
                        ' column 15 of the row, grouped as Fixed Assets under Assets.
                        Dim cmd12222 As SqlCommand

                        cmd12222 = New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", con20)
                        ' The header values (name, type, branch, date, number, user, reference,
                        ' project) are identical for every row of the voucher. Rows belonging to
                        ' one voucher are therefore tied together only by these columns.
                        cmd12222.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        cmd12222.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmd12222.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        cmd12222.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                        ' The text is given to an Int parameter and converted when the command
                        ' executes. A voucher number that is not an integer makes ExecuteNonQuery
                        ' throw instead of inserting.
                        cmd12222.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        cmd12222.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        cmd12222.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                        cmd12222.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                        ' The posted amount is column 45 minus column 46 of the row. For example,
                        ' 1000 and 150 give a credit of 850. The balancing row in the second
                        ' insert uses the same expression, so the pair always nets to zero.
                        cmd12222.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        cmd12222.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        cmd12222.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Fixed Assets"
                        ' InWords holds the voucher-level text, so every asset row carries the
                        ' same words whatever that row's own amount is.
                        cmd12222.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        cmd12222.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Fixed Assets"

                        cmd12222.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                        cmd12222.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        cmd12222.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        cmd12222.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        cmd12222.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                        cmd12222.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        ' The voucher reference and the voucher date fill the cheque number and
                        ' cheque date columns. The bank column is left empty.
                        cmd12222.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        cmd12222.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        cmd12222.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        cmd12222.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        ' Closing an already-open connection first avoids the exception that Open
                        ' raises on a connection that is not closed.
                        If con20.State = ConnectionState.Open Then con20.Close()
                        con20.Open()
                        Dim a12222 As Integer
                        a12222 = cmd12222.ExecuteNonQuery

                        ' A single-row insert reports 1 affected row. Any other count only shows a
                        ' generic message, and posting continues with the next insert because
                        ' nothing is rolled back.
                        If a12222 = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        con20.Close()

                        Dim cmdextra22222 As SqlCommand
                        ' Second leg for Sales and Purchase Return: a debit of the same amount to
                        ' the ledger named by the voucher type itself (for example "Sales"). It is
                        ' written through con21 rather than con20.
                        cmdextra22222 = New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", con21)
                        cmdextra22222.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        cmdextra22222.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmdextra22222.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        cmdextra22222.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                        cmdextra22222.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        cmdextra22222.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        cmdextra22222.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmdextra22222.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        cmdextra22222.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                        cmdextra22222.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        cmdextra22222.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Fixed Assets"
                        cmdextra22222.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        ' The group is the voucher type, and the parent is fixed as Direct Income
                        ' for both Sales and Purchase Return.
                        cmdextra22222.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmdextra22222.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Income"
                        cmdextra22222.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        cmdextra22222.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        cmdextra22222.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        cmdextra22222.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                        cmdextra22222.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        cmdextra22222.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        cmdextra22222.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        cmdextra22222.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        cmdextra22222.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        If con21.State = ConnectionState.Open Then con21.Close()
                        con21.Open()
                        Dim xtra22222 As Integer
                        xtra22222 = cmdextra22222.ExecuteNonQuery

                        If xtra22222 = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        con21.Close()
                    End If

                    ' This is a separate If rather than an ElseIf, but the two sets of voucher
                    ' types do not overlap. At most one of the two blocks runs for a given row.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then


                        ' First leg for Purchase and Sales Return, mirroring the Sales case: a
                        ' debit to the asset ledger in column 15, again grouped as Fixed Assets
                        ' under Assets.
                        Dim cmd244 As SqlCommand

                        cmd244 = New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", con20)
                        cmd244.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        cmd244.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmd244.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        cmd244.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                        cmd244.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        cmd244.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        cmd244.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                        ' Same amount as the Sales case: column 45 minus column 46. Here it is
                        ' placed on the debit side.
                        cmd244.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        cmd244.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                        cmd244.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        cmd244.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Fixed Assets"
                        cmd244.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        cmd244.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Fixed Assets"

                        cmd244.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Assets"

                        cmd244.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        cmd244.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        cmd244.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        cmd244.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                        cmd244.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        cmd244.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        cmd244.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        cmd244.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        cmd244.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        If con20.State = ConnectionState.Open Then con20.Close()
                        con20.Open()
                        Dim a122 As Integer
                        a122 = cmd244.ExecuteNonQuery

                        If a122 = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        con20.Close()

                        ' Balancing leg: a credit of the same amount to the voucher-type ledger,
                        ' grouped under Direct Expenses.
                        Dim cmd15455 As SqlCommand

                        cmd15455 = New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", con21)
                        cmd15455.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        cmd15455.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmd15455.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        cmd15455.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

                        cmd15455.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        cmd15455.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        ' The ledger name and the group both come from the voucher-type cell. For
                        ' a Purchase voucher, both read "Purchase".
                        cmd15455.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmd15455.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                        cmd15455.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        cmd15455.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        cmd15455.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Fixed Assets"
                        cmd15455.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        cmd15455.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        cmd15455.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Expenses"
                        cmd15455.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        cmd15455.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        cmd15455.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        cmd15455.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text

                        cmd15455.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        cmd15455.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        cmd15455.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        cmd15455.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        cmd15455.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        ' The same open-state guard as the first leg, applied to con21.
                        If con21.State = ConnectionState.Open Then con21.Close()
                        con21.Open()
                        Dim a15455 As Integer
                        a15455 = cmd15455.ExecuteNonQuery

                        If a15455 = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        con21.Close()

                    End If

                End If


                'over

                TransactionsTBLBindingSource.MoveNext()
            Next init


            ' Puts the binding source back on the first row, where the loop started. The grid's
            ' current row ends up as it was before posting, not on the last row.
            TransactionsTBLBindingSource.MoveFirst()
        End If

    End Function
    ''' <summary>
    ''' Inserts a single debit row for the voucher, with no matching credit written here. The amount
    ''' is BillAmountNet minus TotalTaxTxt; for example, 1180 and 180 give a debit of 1000. The
    ''' method does not check the voucher type itself.
    ''' </summary>
    Private Function PurchaseAccPosting() As String


        Dim cmd6 As SqlCommand

        cmd6 = New SqlCommand("insert into LedgerMainTBL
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
Ledger2,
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
@LLedger2,
@LProjectOrWIPRef)", connection3)
        cmd6.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
        cmd6.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        cmd6.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        cmd6.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value

        cmd6.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
        cmd6.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
        ' The debited ledger is the one named by the voucher type. The group, however, is always
        ' "Purchase" under Direct Expenses.
        cmd6.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        ' Val reads the leading numeric part of each text box, and empty text reads as 0. With an
        ' empty tax box, the whole net amount is debited.
        cmd6.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(BillAmountNet.Text) - Val(TotalTaxTxt.Text)
        cmd6.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
        cmd6.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
        ' Unlike the fixed-asset rows, the narration here comes from the form's narration box
        ' rather than a fixed string.
        cmd6.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
        cmd6.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
        cmd6.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Purchase"
        cmd6.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Expenses"
        cmd6.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
        cmd6.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
        cmd6.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
        cmd6.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
        cmd6.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
        cmd6.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
        cmd6.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
        cmd6.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
        ' Ledger2 is filled only by this method among the inserts shown. It records the value of
        ' PartyMain next to the purchase ledger entry.
        cmd6.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text
        cmd6.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
        ' connection3 is reopened from a closed state for this one insert and closed again after
        ' it.
        If connection3.State = ConnectionState.Open Then connection3.Close()
        connection3.Open()
        Dim a6 As Integer
        a6 = cmd6.ExecuteNonQuery

        If a6 = 1 Then

        Else
            ' A count other than 1 only raises a generic message box. The method still finishes
            ' and closes the connection.
            MsgBox("Error")
        End If
        connection3.Close()

    End Function

End Class
