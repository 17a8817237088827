' Posts consumables lines from the transaction grid into the general ledger table as pairs of
' double-entry rows. The voucher type comes from column 1 of the current row in the voucher
' settings grid. The code walks the transaction grid by moving its binding source, so each grid
' row becomes current in turn. For each row marked as consumables, it inserts two rows into
' LedgerMainTBL: one against the line's own ledger and one against a ledger named after the
' voucher type, with the same amount on opposite sides. Sales and purchase returns take one side;
' purchases and sales returns take the mirror side.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does its work through database inserts and by moving the binding source; it returns no value
    ''' of its own. Header fields (title, branch, date, voucher number, user, reference, project
    ''' reference, amount in words) are read from form controls on every insert. The line amount and
    ''' line ledger come from whichever transaction row is current. Call it only after the voucher
    ''' number and grids hold the values that should be posted.
    ''' </summary>
    Private Function CunsumablesPosting() As String
        ' Only these four voucher types post consumables. Any other type, such as a journal,
        ' leaves the ledger and the binding source position untouched.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then


            ' One more than the row count, then reduced by one in the For bound. The loop
            ' therefore runs exactly RowCount times. For example, 3 grid rows give rowLimit 4 and
            ' k = 1..3.
            Dim rowLimit As Integer = TransactionsTBLDataGridView.RowCount + 1
            ' The loop reads TransactionsTBLDataGridView.CurrentRow, so it must start at the first
            ' bound row. Otherwise rows before the current position would be skipped.
            TransactionsTBLBindingSource.MoveFirst()
            For k As Integer = 1 To Val(rowLimit) - 1
                ' Column 19 marks the line's category. Only lines whose value is exactly
                ' "CONSUMABLES" are posted. Other lines fall through to MoveNext untouched.
                If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "CONSUMABLES" Then
                    ' Sales and Purchase Return share one posting direction: the line ledger is
                    ' credited and the voucher-type ledger is debited. Because the voucher type
                    ' holds one value, at most one of this block and the Purchase/Sales Return
                    ' block runs for a given row.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                        ' First entry of the pair, on con20: the ledger named in column 15 of the
                        ' current transaction row, credited under Expenses / Indirect Expenses.
                        Dim conps As New SqlCommand("insert into LedgerMainTBL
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

                        conps.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        conps.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        conps.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        conps.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                        ' VcNoTxt.Text is passed as a string to an Int parameter. It is converted
                        ' when the command executes, so non-numeric text raises an error at
                        ' ExecuteNonQuery rather than here.
                        conps.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        ' The string "0" is converted to the integer 0 for LedSNo on both entries.
                        conps.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        conps.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                        conps.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                        ' The posted amount is column 45 minus column 46, each read through Val.
                        ' For example, 120 and 20 give a credit of 100. A blank or non-numeric
                        ' cell counts as 0, and a larger column 46 yields a negative amount.
                        conps.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        conps.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "CONSUMABLES"
                        conps.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        conps.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Expenses"
                        conps.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                        conps.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        conps.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                        conps.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        ' The header reference goes into the cheque-number column, and the voucher
                        ' date is reused as the cheque date. The bank stays empty.
                        conps.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        conps.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        conps.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        conps.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        ' Closing first guarantees Open does not fail on a connection left open
                        ' elsewhere. The connection is closed again right after the insert.
                        If con20.State = ConnectionState.Open Then con20.Close()
                        con20.Open()
                        ' Only a row count of exactly 1 is accepted. Any other count shows an
                        ' "Error" box, but the loop still continues to the next insert and the
                        ' next row.
                        If conps.ExecuteNonQuery = 1 Then
                        Else
                            MsgBox("Error")
                        End If
                        con20.Close()
                        ' Second entry of the pair, on con21. The voucher type itself is used as
                        ' both ledger name and group, so the offset lands in a ledger called
                        ' "Sales" or "Purchase Return".
                        Dim condr As New SqlCommand("insert into LedgerMainTBL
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

                        condr.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        condr.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        condr.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        condr.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                        condr.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        condr.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        condr.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        ' Debits the same Val-based amount that the first entry credited. For the
                        ' 120 - 20 example, this row carries Dr 100 against Cr 100 above, so the
                        ' pair balances.
                        condr.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        condr.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "CONSUMABLES"
                        condr.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        condr.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        ' For Sales and Purchase Return, the offset row is classed under Direct
                        ' Income.
                        condr.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Income"
                        condr.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        condr.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                        condr.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        condr.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        condr.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        condr.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        condr.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        If con21.State = ConnectionState.Open Then con21.Close()
                        con21.Open()
                        If condr.ExecuteNonQuery = 1 Then
                        Else
                            MsgBox("Error")
                        End If
                        con21.Close()
                    End If
                    ' Purchase and Sales Return post the mirror image: the line ledger is debited
                    ' and the voucher-type ledger is credited.
                    If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                        ' The line ledger from column 15 is again classed as Expenses / Indirect
                        ' Expenses, but on the debit side this time.
                        Dim conps As New SqlCommand("insert into LedgerMainTBL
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

                        conps.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        conps.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        conps.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        conps.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                        conps.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        conps.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        conps.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                        ' Uses the same column 45 minus column 46 amount as the other branch. Only
                        ' the side changes.
                        conps.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        conps.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "CONSUMABLES"
                        conps.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        conps.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Expenses"
                        conps.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                        conps.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        conps.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        conps.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                        conps.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        conps.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        conps.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        conps.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        conps.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        If con20.State = ConnectionState.Open Then con20.Close()

                        con20.Open()

                        If conps.ExecuteNonQuery = 1 Then
                        Else
                            MsgBox("Error")
                        End If
                        con20.Close()
                        ' Offset entry for purchases and sales returns, again named and grouped by
                        ' the voucher type itself.
                        Dim condr As New SqlCommand("insert into LedgerMainTBL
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

                        condr.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        condr.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        condr.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        condr.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
                        condr.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                        condr.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                        condr.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        condr.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                        ' Credits the voucher-type ledger with the amount debited above, so the
                        ' two rows net to zero for each consumables line.
                        condr.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                        condr.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "CONSUMABLES"
                        condr.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
                        condr.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        ' For this direction, the offset row is classed under Direct Expenses
                        ' instead of Direct Income.
                        condr.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Expenses"
                        condr.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        condr.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        condr.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
                        condr.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                        condr.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
                        condr.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
                        condr.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        condr.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text
                        ' Same close-then-open guard as on con20, so each insert runs on a freshly
                        ' opened connection.
                        If con21.State = ConnectionState.Open Then con21.Close()

                        con21.Open()
                        If condr.ExecuteNonQuery = 1 Then
                        Else
                            MsgBox("Error")
                        End If
                        con21.Close()
                    End If
                End If
                ' Advancing the binding source moves the grid's CurrentRow, which the next
                ' iteration reads. This runs for every row, posted or not.
                TransactionsTBLBindingSource.MoveNext()
            Next

            ' Returns the transaction grid to its first row after posting, so later code reading
            ' CurrentRow does not start from the last line.
            TransactionsTBLBindingSource.MoveFirst()
        End If
    End Function

End Class
