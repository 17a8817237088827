' Saves a receipt or payment voucher from the form's grid as ledger lines plus double-entry
' postings. After package, statement-lock and empty-grid checks, it either deletes the voucher's
' stored rows (edit mode, Alter checked) or reserves a new voucher number. It then updates the
' voucher settings, copies the header fields into every grid row, logs the action, and inserts one
' LedgerVoucherTBL row and two LedgerMainTBL rows per grid row. The deletes and inserts share one
' transaction on con2, while the number reservation, settings updates and activity log run on
' their own connections and commit separately. Every loop walks the grid by moving
' LedgerVoucherTBLBindingSource, so CurrentRow has to follow the binding position.
Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.VisualBasic.VBMath

Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the save button. Every exit before the database work shows a message through MsgForm
    ''' and writes nothing, and only the third branch touches the database.
    ''' </summary>
    Private Sub SaveBtnn_Click(sender As Object, e As EventArgs) Handles SaveBtnn.Click

        ' The voucher name is copied to the menu form first, so it is set even when one of the
        ' checks below stops the save.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text


        ' On the "POS" package the form is closed without saving anything, ahead of the lock and
        ' grid checks.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        Else

            ' Both conditions must hold to refuse. A posting date equal to the lock date is
            ' refused, one day later passes, and an account whose status is anything other than
            ' "Locked" is never blocked here, whatever its lock date.
            If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
                MsgForm.MsgLabel.Text = "Cant save on this date, Statement locked on this account."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else

                ' An empty grid stops the save before any connection is opened, so the deletes of
                ' an edit never run without lines to replace them.
                If LedgerVoucherTBLDataGridView.RowCount = "0" Then
                    MsgForm.MsgLabel.Text = "Cant process without entries."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' Disabling the button blocks a second click while the save runs. Nothing in
                    ' this method enables it again.
                    SaveBtnn.Enabled = False

                    ' Only a new voucher is stamped with the current time. An edit keeps the
                    ' loaded TimePicker value, which later goes into LedSinDateTime together with
                    ' VCDate.
                    If Alter.Checked = False Then
                        TimePicker.Value = DateTime.Now
                    End If
                    ' con2 is closed first if it is still open, so BeginTransaction below starts
                    ' on a freshly opened connection.
                    con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                    If con2.State = ConnectionState.Open Then
                        con2.Close()
                    End If
                    con2.Open()
                    ' The deletes, the lines and the postings below run on con2 in one transaction, so
                    ' an insert that throws rolls the deletes back too and an edited voucher keeps its
                    ' rows.
                    Using saveTrans As SqlTransaction = con2.BeginTransaction()
                    ' In edit mode the voucher's existing rows are removed from both tables by
                    ' number, branch and voucher name, and the loops below insert them again from
                    ' the grid. Both deletes are enlisted in saveTrans.
                    If Alter.Checked = True Then


                        cmd2 = con2.CreateCommand
                        cmd2.Transaction = saveTrans
                        cmd2.CommandType = CommandType.Text
                        cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
                        cmd2.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                        cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        cmd2.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd2.ExecuteNonQuery()


                        cmd3 = con2.CreateCommand
                        cmd3.Transaction = saveTrans
                        cmd3.CommandType = CommandType.Text
                        cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
                        cmd3.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                        cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        cmd3.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd3.ExecuteNonQuery()

                    End If


                    ' A new voucher gets its number here on con23, outside saveTrans. The
                    ' increment is committed by the batch itself, so a later rollback of the save
                    ' does not return the number.
                    If Alter.Checked = False Then

                        con23.ConnectionString = Form1.DTConText.Text
                        If con23.State = ConnectionState.Open Then
                            con23.Close()
                        End If
                        con23.Open()
                        cmd23 = con23.CreateCommand
                        cmd23.CommandType = CommandType.Text
                        ' The stored last number is advanced and read in one transaction, so each
                        ' save takes its own number.
                        cmd23.CommandText = "BEGIN TRANSACTION; UPDATE VoucherSettingTBL SET LastINVNo = CAST(ISNULL(LastINVNo, '0') AS bigint) + 1 WHERE VoucherName = @VcName and VoucherBranch = @Branch; SELECT CAST(LastINVNo AS bigint) - 1 FROM VoucherSettingTBL WHERE VoucherName = @VcName and VoucherBranch = @Branch; COMMIT TRANSACTION"
                        cmd23.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd23.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        Dim DR12 As SqlDataReader
                        Dim GetT23 As String

                        DR12 = cmd23.ExecuteReader
                        If DR12.Read = True Then
                            GetT23 = DR12.Item(0).ToString
                        End If
                        con23.Close()

                        ' Worked example: a stored LastINVNo of 41 is raised to 42, the SELECT
                        ' returns 42 - 1 = 41, and VcNoTxt becomes 41 + 1 = 42. The number shown
                        ' therefore equals the counter now stored.
                        VcNoTxt.Text = Val(GetT23) + 1

                    End If

                    ' LastVcNoB is set to the voucher number in both branches. LastINVNo is
                    ' touched only for new vouchers.
                    If Alter.Checked = False Then

                        'VOUCHER SETTING UPDATE...................

                        con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                        If con15.State = ConnectionState.Open Then
                            con15.Close()
                        End If
                        con15.Open()

                        cmd15 = con15.CreateCommand
                        cmd15.CommandType = CommandType.Text
                        ' Each settings update opens and closes its own connection and is not part
                        ' of saveTrans.
                        cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch"
                        cmd15.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                        cmd15.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd15.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        cmd15.ExecuteNonQuery()
                        con15.Close()

                        'VOUCHER SETTING UPDATE...................

                        con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                        If con16.State = ConnectionState.Open Then
                            con16.Close()
                        End If
                        con16.Open()

                        cmd16 = con16.CreateCommand
                        cmd16.CommandType = CommandType.Text
                        ' The guard only lets the counter move upward. Right after the reservation
                        ' above, the stored value already equals VcNo (42 < 42 is false), so the
                        ' row stays as it is.
                        cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch and CAST(ISNULL(LastINVNo, '0') AS bigint) < CAST(@VcNo AS bigint)"
                        cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                        cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        cmd16.ExecuteNonQuery()
                        con16.Close()

                    Else

                        'VOUCHER SETTING UPDATE...................

                        con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                        If con16.State = ConnectionState.Open Then
                            con16.Close()
                        End If
                        con16.Open()

                        cmd16 = con16.CreateCommand
                        cmd16.CommandType = CommandType.Text
                        ' In edit mode only LastVcNoB is written, so editing an older voucher
                        ' never lowers LastINVNo.
                        cmd16.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch"
                        cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                        cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
                        cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                        cmd16.ExecuteNonQuery()
                        con16.Close()

                    End If


                    'FOR LOOP INERTING ON TABLE...
                    'MAIN TABLE FOR SINGLE ENTRY

                    Dim xcount As Integer

                    xcount = 0
                    ' Each settlement row gets the voucher number in column 1. The BVSettle
                    ' adapter update after the commit writes these rows back with that number.
                    For xcount = 0 To BVSettleDataGridView.RowCount - 1    'USING IT NEXT RECORD



                        BVSettleDataGridView.Rows(xcount).Cells(1).Value = VcNoTxt.Text


                    Next xcount

                    Dim count As Integer
                    Dim w As Integer
                    ' Row count plus one, looped from 1 to count - 1, gives exactly RowCount
                    ' passes. For example, 3 rows give count 4 and passes 1 to 3.
                    count = LedgerVoucherTBLDataGridView.RowCount + 1

                    ' Each pass writes into CurrentRow and then calls MoveNext, so the binding
                    ' position selects the row. The loop must start from the first row.
                    LedgerVoucherTBLBindingSource.MoveFirst()
                    For w = 1 To Val(count) - 1


                        ' Header values (dates, cheque number, project, employee, act) are copied
                        ' into every line, so the inserts below can read them per row.
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value = ChqNoTxt.Text
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value = ProjectRefLbl.Text
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value = ComboBox2.Text
                        LedgerVoucherTBLDataGridView.CurrentRow.Cells(27).Value = ActLBL.Text


                        ' For a customer receipt, the chosen account goes into cell 9 (the debit
                        ' ledger in the insert) with its type and parent in cells 19 and 20.
                        If VoucherTypeLabel1.Text = "Receipt (Customers)" Then

                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = Accounts.Text
                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = LedLedgerTypeTextBox2.Text
                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = LedgerUnderTextBox2.Text

                        End If
                        ' For a supplier payment, the chosen account goes into cell 8 (the credit
                        ' ledger) with its type and parent in cells 10 and 11. A voucher type
                        ' matching neither label leaves these cells as entered.
                        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then

                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = Accounts.Text
                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox2.Text
                            LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox2.Text

                        End If


                        LedgerVoucherTBLBindingSource.MoveNext()


                    Next
                    ' The position is reset so the next pass over the grid starts again at the
                    ' first row.
                    LedgerVoucherTBLBindingSource.MoveFirst()

                    'ACTIVITY MONITOR TRACKING ACTIVITY

                    Dim accon5 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")



                    ' The main form's date and time pickers are set to now, and their Text values
                    ' are joined into the AMDateTime string below.
                    MdiMainFrm.MainDate.Value = DateTime.Now
                    MdiMainFrm.MainTime.Value = DateTime.Now

                    ' The activity row goes through accon5, separate from saveTrans. It runs
                    ' before the ledger inserts, so it stays written even if a later insert throws
                    ' and the save rolls back.
                    Dim acmd5 As New SqlCommand("insert into ActivityMonitor2
(AMDate,
AMDateTime,
AMPCName,
AMUser,
AMAction,
AMBranch,
AMVCType,
AMVCName,
AMVCNo,
AMNotes)



values(



@AAMDate,
@AAMDateTime,
@AAMPCName,
@AAMUser,
@AAMAction,
@AAMBranch,
@AAMVCType,
@AAMVCName,
@AAMVCNo,
@AAMNotes)", accon5)

                    ' AMDate takes the voucher date, not today's date. The time of the action is
                    ' recorded only in AMDateTime.
                    acmd5.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
                    acmd5.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                    acmd5.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                    acmd5.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    ' The action is recorded as "Edit" or "New" according to the Alter check box,
                    ' the same flag that chose between deleting and reserving a number.
                    If Alter.Checked = True Then
                        acmd5.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Edit"
                    Else
                        acmd5.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "New"
                    End If

                    acmd5.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    ' The voucher type comes from cell 1 of the current row of the settings grid.
                    ' The same cell feeds the type column of every ledger insert below.
                    acmd5.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    acmd5.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                    acmd5.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
                    acmd5.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Net Amount : " & BillAmountNet.Text


                    If accon5.State = ConnectionState.Open Then
                        accon5.Close()
                    End If
                    accon5.Open()
                    Dim AReg5 As Integer
                    AReg5 = acmd5.ExecuteNonQuery()
                    ' ExecuteNonQuery should report one affected row. Any other count only shows
                    ' "Error", and the save carries on.
                    If AReg5 = 1 Then

                    Else
                        MsgForm.MsgLabel.Text = "Error"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                    accon5.Close()

                    'MAIN TABLE FOR SINGLE ENTRY'


                    Dim Dcount3 As Integer
                    Dim u As Integer
                    ' One LedgerVoucherTBL row is inserted per grid row, in the save's transaction
                    ' on con2.
                    Dcount3 = LedgerVoucherTBLDataGridView.RowCount + 1

                    LedgerVoucherTBLBindingSource.MoveFirst()
                    ' Dcount3 follows the same count-plus-one pattern as the stamping loop, giving
                    ' one insert per grid row.
                    For u = 1 To Val(Dcount3) - 1

                        ' A new command is built for each row because parameters are added by
                        ' name, so the command cannot be reused without clearing them.
                        Dim Dcmd3 As New SqlCommand("insert into LedgerVoucherTBL
(LedSinVoucherName,
LedSinVoucherType,
LedSinBranch,
LedSinVoucherNo,
LedSinVoucherDate,
LedSinPosingDate,
LedSinDebitLedger,
LedSinCreditLedger,
LedSinGroup,
LedSinUnder,
LedSinNarration,
LedSingGrandTotal,
LedSingTaxPer,
LedSingTaxAmount,
LedSinAmount,
LedSinInwords,
LedSinUser,
LedSinSno,
LedSingGroupLed2,
LedSingUnderLed2,
LedSingChqNo,
LedSingParty,
LedSingTaxNo,
LedSingProjectRef,
LedTAXCatShortNo,
LedPaymentStatus,
LedSinDateTime,
LedSinEmployee,
LedSinAct)


values(



@LLedSinVoucherName,
@LLedSinVoucherType,
@LLedSinBranch,
@LLedSinVoucherNo,
@LLedSinVoucherDate,
@LLedSinPosingDate,
@LLedSinDebitLedger,
@LLedSinCreditLedger,
@LLedSinGroup,
@LLedSinUnder,
@LLedSinNarration,
@LLedSingGrandTotal,
@LLedSingTaxPer,
@LLedSingTaxAmount,
@LLedSinAmount,
@LLedSinInwords,
@LLedSinUser,
@LLedSinSno,
@LLedSingGroupLed2,
@LLedSingUnderLed2,
@LLedSingChqNo,
@LLedSingParty,
@LLedSingTaxNo,
@LLedSingProjectRef,
@LLedTAXCatShortNo,
@LLedPaymentStatus,
@LLedSinDateTime,
@LLedSinEmployee,
@LLedSinAct)", con2, saveTrans)

                        Dcmd3.Parameters.Add("@LLedSinVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        Dcmd3.Parameters.Add("@LLedSinVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        Dcmd3.Parameters.Add("@LLedSinBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        ' The voucher number is parsed with Val and sent as Money. Non-numeric
                        ' text in VcNoTxt would be stored as the leading number Val finds, or 0.
                        Dcmd3.Parameters.Add("@LLedSinVoucherNo", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                        Dcmd3.Parameters.Add("@LLedSinVoucherDate", SqlDbType.Date).Value = VCDate.Value
                        Dcmd3.Parameters.Add("@LLedSinPosingDate", SqlDbType.Date).Value = PostingDate.Value
                        ' Cell 9 is the debit ledger and cell 8 the credit ledger, with their
                        ' groups in cells 19/20 and 10/11. This matches how the receipt and
                        ' payment branches above placed the chosen account.
                        Dcmd3.Parameters.Add("@LLedSinDebitLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                        Dcmd3.Parameters.Add("@LLedSingGroupLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
                        Dcmd3.Parameters.Add("@LLedSingUnderLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value
                        Dcmd3.Parameters.Add("@LLedSinCreditLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                        Dcmd3.Parameters.Add("@LLedSinGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
                        Dcmd3.Parameters.Add("@LLedSinUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
                        Dcmd3.Parameters.Add("@LLedSinNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                        Dcmd3.Parameters.Add("@LLedSingGrandTotal", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
                        Dcmd3.Parameters.Add("@LLedSingTaxPer", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
                        Dcmd3.Parameters.Add("@LLedSingTaxAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value
                        ' Cell 16 is the line amount. The same cell becomes the credit and the
                        ' debit in the two posting loops below.
                        Dcmd3.Parameters.Add("@LLedSinAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
                        Dcmd3.Parameters.Add("@LLedSinInwords", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
                        Dcmd3.Parameters.Add("@LLedSinUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                        Dcmd3.Parameters.Add("@LLedSinSno", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                        Dcmd3.Parameters.Add("@LLedSingChqNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
                        Dcmd3.Parameters.Add("@LLedSingParty", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(22).Value
                        Dcmd3.Parameters.Add("@LLedSingTaxNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(23).Value
                        Dcmd3.Parameters.Add("@LLedSingProjectRef", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value
                        Dcmd3.Parameters.Add("@LLedTAXCatShortNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(25).Value
                        Dcmd3.Parameters.Add("@LLedSinEmployee", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value
                        ' Every line is stored as "UnVerified", whatever its previous status was
                        ' when an edit deleted and reinserted it.
                        Dcmd3.Parameters.Add("@LLedPaymentStatus", SqlDbType.VarChar).Value = "UnVerified"
                        ' The combined date-time text uses the voucher date and TimePicker, which
                        ' keeps the original time on edits.
                        Dcmd3.Parameters.Add("@LLedSinDateTime", SqlDbType.VarChar).Value = VCDate.Text & " - " & TimePicker.Text
                        Dcmd3.Parameters.Add("@LLedSinAct", SqlDbType.VarChar).Value = ActLBL.Text


                        Dim DReg3 As Integer
                        DReg3 = Dcmd3.ExecuteNonQuery()
                        ' As with the activity log, a count other than 1 only shows a message, and
                        ' the loop still moves to the next row.
                        If DReg3 = 1 Then

                        Else
                            MsgForm.MsgLabel.Text = "Error"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If


                        LedgerVoucherTBLBindingSource.MoveNext()


                    Next
                    LedgerVoucherTBLBindingSource.MoveFirst()

                    'TAKING LEDGER DETAILS..............................................
                    'FOR FIRST LEDGER


                    Dim Legcount As Integer
                    Dim Legw As Integer
                    Legcount = LedgerVoucherTBLDataGridView.RowCount + 1

                    LedgerVoucherTBLBindingSource.MoveFirst()
                    ' The first posting loop writes the credit side. Each grid row posts its cell
                    ' 8 ledger with the amount as credit and the cell 9 ledger as the counter
                    ' ledger (Ledger2).
                    For Legw = 1 To Val(Legcount) - 1


                        Dim Ledcmd As New SqlCommand("insert into LedgerMainTBL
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
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2,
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
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2,
@LLedEmployee)", con2, saveTrans)

                        Ledcmd.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        Ledcmd.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        Ledcmd.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        Ledcmd.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value
                        Ledcmd.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                        Ledcmd.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                        Ledcmd.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                        ' Worked example: a line of 500 gives Dr 0 and Cr 500 here, and the second
                        ' loop gives Dr 500 and Cr 0 on the other ledger, so each line balances.
                        Ledcmd.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                        Ledcmd.Parameters.Add("@LLedCr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
                        Ledcmd.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        Ledcmd.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                        ' Balance, settled and balance amounts start at 0, with status "0" and a
                        ' fixed in-words text. These postings carry no computed running balance.
                        Ledcmd.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
                        Ledcmd.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
                        Ledcmd.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
                        Ledcmd.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        Ledcmd.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        Ledcmd.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        Ledcmd.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                        Ledcmd.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                        ' The cheque date is the posting date, not a separate field.
                        Ledcmd.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                        Ledcmd.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        Ledcmd.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                        Ledcmd.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text
                        Dim Legreg As Integer
                        Legreg = Ledcmd.ExecuteNonQuery()
                        If Legreg = 1 Then

                        Else
                            MsgForm.MsgLabel.Text = "Error"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If

                        LedgerVoucherTBLBindingSource.MoveNext()


                    Next
                    LedgerVoucherTBLBindingSource.MoveFirst()

                    'FOR SECOND LEDGER


                    Dim LegcounT2 As Integer
                    Dim LegwW2 As Integer
                    LegcounT2 = LedgerVoucherTBLDataGridView.RowCount + 1

                    LedgerVoucherTBLBindingSource.MoveFirst()
                    ' The second posting loop writes the debit side. Ledgers and groups are
                    ' swapped: cell 9 is the ledger, cell 8 is Ledger2, and the group and parent
                    ' come from cells 19 and 20.
                    For LegwW2 = 1 To Val(LegcounT2) - 1


                        Dim LedcmD2 As New SqlCommand("insert into LedgerMainTBL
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
LedChqNo,
LedChqDate,
LedIdendify,
Ledger2,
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
@LLedChqNo,
@LLedChqDate,
@LLedIdendify,
@LLedger2,
@LLedEmployee)", con2, saveTrans)

                        LedcmD2.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                        LedcmD2.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        LedcmD2.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                        LedcmD2.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value
                        LedcmD2.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                        LedcmD2.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                        LedcmD2.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                        ' The debit reuses cell 16, the same value credited in the first loop, so
                        ' the two postings per line always match in amount.
                        LedcmD2.Parameters.Add("@LLedDr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
                        LedcmD2.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                        LedcmD2.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                        LedcmD2.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                        LedcmD2.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
                        LedcmD2.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
                        LedcmD2.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value
                        LedcmD2.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                        LedcmD2.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                        LedcmD2.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                        LedcmD2.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                        LedcmD2.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                        LedcmD2.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                        LedcmD2.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                        LedcmD2.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                        LedcmD2.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text
                        Dim Legred As Integer
                        Legred = LedcmD2.ExecuteNonQuery()
                        If Legred = 1 Then

                        Else
                            MsgForm.MsgLabel.Text = "Error"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If

                        LedgerVoucherTBLBindingSource.MoveNext()


                    Next
                    LedgerVoucherTBLBindingSource.MoveFirst()
                    ' The commit is reached only after all three insert loops finish. An exception
                    ' before this leaves the Using block without a commit, and the deletes and
                    ' inserts are discarded together.
                    saveTrans.Commit()
                    End Using
                    con2.Close()

                    'TAKING LEDGER DETAILS END.....................................................
                    Validate()
                    ' These table adapter updates run after the commit and outside saveTrans.
                    ' Changes pending in the dataset, including the BVSettle rows stamped with the
                    ' voucher number, are saved on their own.
                    Me.LedgerMainTBLBindingSource.EndEdit()
                    Me.LedgerMainTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                    Validate()
                    Me.BVSettleBindingSource.EndEdit()
                    Me.BVSettleTableAdapter.Update(Me.DordaFenDBDataSet)

                    ' From here on, a runtime error jumps to err123 and ends the handler without
                    ' showing a message.
                    On Error GoTo err123
                    ' Preview mode hands the voucher name and number to the print form, which
                    ' needs both to find the saved voucher, and then closes this form.
                    If PrintModeTextBox.Text = "Show Print Preview" Then
                        JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                        JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                        JournalPrintFrm.Show()
                        JournalPrintFrm.TopMost = True
                        Me.Close()
                    End If

                    ' This mode closes the form, clears the connection pools and enables the menu
                    ' form's timer. Any other print mode leaves this form open with the save
                    ' button disabled.
                    If PrintModeTextBox.Text = "Save Without Print" Then

                        Me.Close()

                        SqlConnection.ClearAllPools()
                        MenueFrm.Timer1.Enabled = True

                    End If
' The error target is placed at the end of the save branch, so a failure in the print handling
' skips only the remaining closing steps.
err123:
                End If
            End If

        End If

    End Sub

End Class
