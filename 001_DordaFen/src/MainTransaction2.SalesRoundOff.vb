' Posts a sales or purchase voucher's ledger rows into LedgerMainTBL and marks an order vacant.
' SalesAccPosting writes one credit row for the net bill less tax, against the ledger named by the
' selected voucher type. Each round-off method writes a matching debit/credit pair: one row to
' "Round Off" and one to the voucher-type ledger, with the sides set by RndSymbol and reversed
' between purchase and sales. Every posting reads its values from the form's controls at call time
' and reuses a connection field held by the form. VacateKOTOrder opens its own short-lived
' connection instead.
Imports System.Data.Sql
Imports System.Data.SqlClient
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one credit row to the ledger named by the current voucher type, for the bill amount
    ''' without tax. It executes immediately on connection3, so the form's controls must already
    ''' hold the final totals, voucher number and date when it is called.
    ''' </summary>
    Private Function SalesAccPosting() As String

        ' This insert has 24 columns. Unlike the round-off inserts below, it includes Ledger2,
        ' which carries the party name for this row.
        Dim insertCommand3 As New SqlCommand("insert into LedgerMainTBL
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

        insertCommand3.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
        ' Requires VoucherSettingTBLDataGridView to have a current row. Cell index 1 of that row
        ' supplies the voucher type, which is reused below as the ledger name.
        insertCommand3.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        insertCommand3.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        insertCommand3.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
        insertCommand3.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
        insertCommand3.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
        ' The row posts to a ledger with the same name as the voucher type, so that name must
        ' match an existing ledger for the entry to be found later under it.
        insertCommand3.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        insertCommand3.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0.00
        ' Val reads the leading number of each text and gives 0 for empty text. For example, net
        ' "1180" and tax "180" credit 1000. With an empty tax box, the full 1180 is credited.
        insertCommand3.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(BillAmountNet.Text) - Val(TotalTaxTxt.Text)
        insertCommand3.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0.00
        insertCommand3.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = NarrationTxt.Text
        insertCommand3.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
        ' Group and parent are fixed here as "Sales" under "Direct Income", whatever the selected
        ' voucher type is.
        insertCommand3.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Sales"
        insertCommand3.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Income"
        insertCommand3.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0.00
        insertCommand3.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0.00
        insertCommand3.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
        insertCommand3.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
        insertCommand3.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
        ' The cheque number and cheque date columns are filled with the voucher's reference text
        ' and the voucher date, not with actual cheque data.
        insertCommand3.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
        insertCommand3.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
        insertCommand3.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
        ' The party ledger goes into Ledger2, which links this sales row to the customer side of
        ' the voucher.
        insertCommand3.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = PartyMain.Text
        insertCommand3.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


        ' SqlConnection.Open throws if the connection is already open. A connection left open, for
        ' example by an earlier call that threw before its Close, is reset first.
        If connection3.State = ConnectionState.Open Then connection3.Close()
        connection3.Open()

        Dim icount3 As Integer
        ' ExecuteNonQuery returns the number of rows affected. A server error raises an exception
        ' instead of a count, so it skips the check and the Close below.
        icount3 = insertCommand3.ExecuteNonQuery()

        ' Only exactly one inserted row counts as success. Any other count shows a bare "Error"
        ' box, but the method carries on and closes the connection normally.
        If icount3 = 1 Then

        Else
            MsgBox("Error")
            'Error Condition
        End If

        ' Closing here returns the shared connection to the closed state that the next posting's
        ' Open expects.
        connection3.Close()
    End Function
    ''' <summary>
    ''' For a purchase voucher with a non-zero round-off, writes two rows of equal amount on
    ''' opposite sides: the "Round Off" ledger and the voucher-type ledger. Together they leave the
    ''' voucher balanced after rounding.
    ''' </summary>
    Private Function RoundOffPurchaseAccPosting() As String


        ' Val of empty or non-numeric text is 0. So "", "0" and "0.00" all skip posting entirely,
        ' and no round-off rows are written.
        If Val(RoundTxtBox.Text) <> 0 Then

            ' This column list omits Ledger2, so that column gets whatever the table supplies when
            ' it is not given.
            Dim insertCommandR As New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", connectionRoundA)

            insertCommandR.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            insertCommandR.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandR.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            insertCommandR.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandR.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            insertCommandR.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            ' The first row of the pair always posts to the ledger named "Round Off".
            insertCommandR.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Round Off"

            ' The purchase rule puts "Round Off" on the credit side when RndSymbol is "-" and on
            ' the debit side otherwise. For example, round-off 0.40 with "-" credits Round Off
            ' 0.40. The second row then debits the voucher ledger 0.40.
            If RndSymbol.Text = "-" Then
                insertCommandR.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0.00
                insertCommandR.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
            Else
                insertCommandR.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
                insertCommandR.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0.00
            End If


            insertCommandR.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Round off adjusted"
            insertCommandR.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            ' On this row, "Round Off" is classed as Expenses under Indirect Expenses.
            insertCommandR.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Expenses"
            insertCommandR.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
            insertCommandR.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            insertCommandR.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            insertCommandR.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            insertCommandR.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            insertCommandR.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandR.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            insertCommandR.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


            ' connectionRoundA is reset and opened on its own. The two rows of the pair are
            ' written on separate connections, each committed as it executes, with no shared
            ' transaction.
            If connectionRoundA.State = ConnectionState.Open Then connectionRoundA.Close()
            connectionRoundA.Open()

            Dim icountR As Integer
            icountR = insertCommandR.ExecuteNonQuery()

            ' A count other than one shows "Error". The second row is still attempted afterwards.
            If icountR = 1 Then

            Else
                MsgBox("Error")
                'Error Condition
            End If

            connectionRoundA.Close()


            ' The second row posts the same amount to the voucher-type ledger on the opposite
            ' side. This way the two rows' debits and credits are equal.
            Dim insertCommandRB As New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", connectionRoundB)

            insertCommandRB.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            insertCommandRB.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandRB.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            insertCommandRB.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandRB.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            insertCommandRB.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            ' The counter-entry ledger is the voucher type from cell 1 of the grid's current row,
            ' the same as in SalesAccPosting.
            insertCommandRB.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value

            ' This is the mirror of the first row's sides. With "-", the voucher ledger is debited
            ' the round-off amount; otherwise it is credited.
            If RndSymbol.Text = "-" Then
                insertCommandRB.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
                insertCommandRB.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0.00
            Else
                insertCommandRB.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0.00
                insertCommandRB.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
            End If

            insertCommandRB.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Round off adjusted"
            insertCommandRB.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            ' The group on this row is the voucher-type text rather than a fixed group name. Its
            ' parent is "Direct Expenses".
            insertCommandRB.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandRB.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Expenses"
            insertCommandRB.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            insertCommandRB.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            insertCommandRB.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            insertCommandRB.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            insertCommandRB.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandRB.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            insertCommandRB.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


            ' connectionRoundB follows the same close-if-open, open, execute, close sequence as
            ' the other connections.
            If connectionRoundB.State = ConnectionState.Open Then connectionRoundB.Close()
            connectionRoundB.Open()

            Dim icountRB As Integer
            icountRB = insertCommandRB.ExecuteNonQuery()

            If icountRB = 1 Then

            Else
                MsgBox("Error")
                'Error Condition
            End If

            connectionRoundB.Close()
        End If

    End Function
    ''' <summary>
    ''' Same two-row round-off posting as the purchase method, with the debit and credit sides
    ''' swapped for sales. The conditions, ledgers, groups and connections are otherwise identical.
    ''' </summary>
    Private Function RoundOffSalesAccPosting() As String


        ' A zero or non-numeric round-off writes nothing and returns without touching either
        ' connection.
        If Val(RoundTxtBox.Text) <> 0 Then
            Dim insertCommandR As New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", connectionRoundA)

            insertCommandR.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            insertCommandR.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandR.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            insertCommandR.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandR.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            insertCommandR.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            insertCommandR.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "Round Off"

            ' The sales rule puts "Round Off" on the debit side when RndSymbol is "-". For
            ' example, 0.40 with "-" debits Round Off 0.40. The second row credits the voucher
            ' ledger 0.40.
            If RndSymbol.Text = "-" Then
                insertCommandR.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
                insertCommandR.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0.00
            Else
                insertCommandR.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0.00
                insertCommandR.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
            End If
            insertCommandR.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Round off adjusted"
            insertCommandR.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            insertCommandR.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Expenses"
            insertCommandR.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
            insertCommandR.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0.00
            insertCommandR.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            insertCommandR.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            insertCommandR.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            insertCommandR.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            insertCommandR.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandR.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            insertCommandR.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


            If connectionRoundA.State = ConnectionState.Open Then connectionRoundA.Close()
            connectionRoundA.Open()

            Dim icountR As Integer
            icountR = insertCommandR.ExecuteNonQuery()

            If icountR = 1 Then

            Else
                MsgBox("Error")
                'Error Condition
            End If

            connectionRoundA.Close()


            Dim insertCommandRB As New SqlCommand("insert into LedgerMainTBL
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
@LProjectOrWIPRef)", connectionRoundB)

            insertCommandRB.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            insertCommandRB.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandRB.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            insertCommandRB.Parameters.Add("@LLedDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandRB.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
            insertCommandRB.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
            insertCommandRB.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            ' This is the mirror of the first sales row. With "-", the voucher-type ledger is
            ' credited; otherwise it is debited, so the pair stays equal on both sides.
            If RndSymbol.Text = "-" Then
                insertCommandRB.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0.00
                insertCommandRB.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
            Else
                insertCommandRB.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(RoundTxtBox.Text)
                insertCommandRB.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0.00
            End If

            insertCommandRB.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Round off adjusted"
            insertCommandRB.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = InWords.Text
            insertCommandRB.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            insertCommandRB.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Direct Expenses"
            insertCommandRB.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0.00
            insertCommandRB.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            insertCommandRB.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = UserLbL.Text
            insertCommandRB.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
            insertCommandRB.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ReferMain.Text
            insertCommandRB.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = DatePicMain.Value
            insertCommandRB.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            insertCommandRB.Parameters.Add("@LProjectOrWIPRef", SqlDbType.VarChar).Value = ProjectRefLbl.Text


            If connectionRoundB.State = ConnectionState.Open Then connectionRoundB.Close()
            connectionRoundB.Open()

            Dim icountRB As Integer
            icountRB = insertCommandRB.ExecuteNonQuery()

            If icountRB = 1 Then

            Else
                MsgBox("Error")
                'Error Condition
            End If

            connectionRoundB.Close()
        End If

    End Function
    ''' <summary>
    ''' Clears the attender and sets the status to 'Vacant' on the order whose ID and name match the
    ''' form's order fields.
    ''' </summary>
    Private Sub VacateKOTOrder()
        ' Any exception, including a failed connection or a bad connection string, is caught and
        ' discarded. The caller gets no sign of whether the order was freed.
        Try
            ' The connection string is read from a text control on Form1. Using blocks close and
            ' dispose the connection and command even when an exception is thrown.
            Using connection As New SqlConnection(Form1.DTConText.Text)
                connection.Open()

                ' Both the ID and the order name must match. An order whose stored name differs
                ' from orderrefertxt is left unchanged.
                Dim sqlUpdateTable = "UPDATE OrderMgmt SET OrderAttender = '', OrderStatus = 'Vacant' WHERE ORDID = @ORDID AND OrderName = @OrderName"

                Using command As New SqlCommand(sqlUpdateTable, connection)
                    ' Both values are trimmed before matching, so surrounding spaces typed in the
                    ' boxes do not stop a match.
                    command.Parameters.AddWithValue("@ORDID", OrderIDTxt.Text.Trim())
                    command.Parameters.AddWithValue("@OrderName", orderrefertxt.Text.Trim())
                    ' The affected-row count is not checked, so matching zero rows completes
                    ' silently with nothing changed.
                    command.ExecuteNonQuery()
                End Using

            End Using
        Catch ex As Exception

        End Try
    End Sub

End Class
