' Saves a journal voucher from this form to the database and then prints it or closes the form.
' The save first checks the package and the user's permission. It then fixes the voucher number:
' in edit mode it deletes the voucher's old ledger rows, and for a new voucher it takes the next
' number from VoucherSettingTBL. It writes one activity log row, then walks the ledger grid three
' times, writing one LedgerVoucherTBL row and two LedgerMainTBL rows (credit side, then debit
' side) for each grid row. Every pass reads LedgerVoucherTBLDataGridView.CurrentRow, so the
' binding source position is shared state that each loop must reset with MoveFirst and advance
' with MoveNext. VcNoTxt must hold its final value before the inserts, because every ledger row
' takes its number from it.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Imports System
Imports System.Runtime.Serialization.Formatters.Binary
Partial Public Class JournalAdvFrm
    Inherits System.Windows.Forms.Form

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' Runs before any check, so MenueFrm.VouvhrTemp gets the voucher title even when the
        ' package check closes the form.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text

        ' On the POS package nothing is written; the form just closes after the message.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.", vbInformation)
            Me.Close()
        Else

            ' Narrows the permission grid to rows matching the logged-in user and this voucher
            ' title, so the check below reads that user's setting from the grid's current row.
            UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'" & "and PVoucher ='" & TittleHead.Text & "'"



            ' Cell 3 holding "Block" stops only new vouchers; an edit (Alter checked) goes on even
            ' when blocked.
            If UsrPrmissDataGridView.CurrentRow.Cells(3).Value = "Block" And Alter.Checked = False Then
                MsgBox("User Permission Blocked For New Creation")
                Exit Sub
            End If


            ' Disabled before any database work so a repeated click cannot start a second save of
            ' the same voucher.
            SaveBtn2.Enabled = False
            If Alter.Checked = False Then

                ' A new voucher is stamped with the current time; an edit keeps the TimePicker
                ' value already loaded, which later goes into LedSinDateTime.
                TimePicker.Value = Date.Now

            End If
            ' An edit removes every existing row of this voucher, matched on number, branch and
            ' title, from both ledger tables, so the loops below can re-insert the whole voucher
            ' instead of updating rows one by one.
            If Alter.Checked = True Then

                ' These two deletes build their connection string from MdiMainFrm.DTConText, while
                ' the numbering blocks below use Form1.DTConText.
                con2.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                ' Closing a connection left open by earlier use lets Open succeed; the same
                ' pattern guards every shared connection here.
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
                cmd2.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd2.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd2.ExecuteNonQuery()

                con2.Close()
                con3.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
                cmd3.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd3.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd3.ExecuteNonQuery()
                con3.Close()

            End If
            ' Example: a stored LastINVNo of "41" gives Val 41 + 1 = 42 in VcNoTxt, and every row
            ' written below carries that number.
            If Alter.Checked = False Then
                Dim Lastvoucherno As String
                con23.ConnectionString = Form1.DTConText.Text
                If con23.State = ConnectionState.Open Then con23.Close()
                con23.Open()
                cmd23 = con23.CreateCommand
                cmd23.CommandType = CommandType.Text
                cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VcName and VoucherBranch = @Branch"
                cmd23.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd23.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                ' The select runs once here and again through the reader below; only the first row
                ' the reader returns is used.
                cmd23.ExecuteNonQuery()
                Dim dr23 As SqlDataReader = cmd23.ExecuteReader
                If dr23.Read() Then


                    Lastvoucherno = dr23.Item(0).ToString


                End If
                con23.Close()
                VcNoTxt.Text = Val(Lastvoucherno) + 1
            End If
            ' A new voucher writes its number to both LastVcNoB and LastINVNo, so the next new
            ' voucher reads it back and goes one higher.
            If Alter.Checked = False Then

                con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con15.State = ConnectionState.Open Then con15.Close()
                con15.Open()
                cmd15 = con15.CreateCommand
                cmd15.CommandType = CommandType.Text
                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch"
                cmd15.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd15.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd15.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd15.ExecuteNonQuery()
                con15.Close()
                con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con16.State = ConnectionState.Open Then con16.Close()
                con16.Open()
                cmd16 = con16.CreateCommand
                cmd16.CommandType = CommandType.Text
                cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch"
                cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd16.ExecuteNonQuery()
                con16.Close()

            Else
                ' An edit updates only LastVcNoB, with the edited voucher's number; LastINVNo is
                ' left unchanged, so numbering for new vouchers is not disturbed.
                con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con16.State = ConnectionState.Open Then con16.Close()
                con16.Open()
                cmd16 = con16.CreateCommand
                cmd16.CommandType = CommandType.Text
                cmd16.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VcNo where VoucherName = @VcName and VoucherBranch = @Branch"
                cmd16.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd16.Parameters.AddWithValue("@VcName", TittleHead.Text)
                cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd16.ExecuteNonQuery()
                con16.Close()

            End If






            ' Refreshed here because their display text is joined into AMDateTime just below.
            MdiMainFrm.MainDate.Value = Date.Now
            MdiMainFrm.MainTime.Value = Date.Now
            ' Exactly one activity row is written per save, before any ledger rows, on its own
            ' connection.
            Dim queryAM As New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", connectionAM)
            queryAM.Parameters.Add("@AAMDate", SqlDbType.Date).Value = Me.VCDate.Value
            queryAM.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text & " - " & MdiMainFrm.MainTime.Text
            queryAM.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
            queryAM.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            ' The logged action follows Alter: "Edit" when altering an existing voucher, "New"
            ' otherwise.
            If Alter.Checked = True Then
                queryAM.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Edit"
            Else
                queryAM.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "New"
            End If

            queryAM.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' Voucher type comes from cell 1 of the voucher-setting grid's current row; the same
            ' value fills LedSinVoucherType and LedVoucherType in all three loops.
            queryAM.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            queryAM.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
            queryAM.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
            queryAM.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Total Amount : " & BillAmountNet.Text

            If connectionAM.State = ConnectionState.Open Then connectionAM.Close()
            connectionAM.Open()
            Dim i301 As Integer
            i301 = queryAM.ExecuteNonQuery
            ' ExecuteNonQuery returns the count of affected rows; anything other than 1 shows
            ' "Error", but the save carries on.
            If i301 = 1 Then

            Else

                MsgBox("Error")

            End If

            connectionAM.Close()


            ' Each pass reads the grid's current row, which follows the binding source position,
            ' and then moves to the next record, once per grid row.
            RebuildRows(LedgerVoucherTBLDataGridView)
            ' Limit is RowCount + 1 and the loop runs to Limit - 1, so it makes exactly RowCount
            ' passes; with 3 grid rows, Limit is 4 and A runs 1 to 3.
            Dim Limit As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
            ' Starts at the first record so CurrentRow is the first grid row on the first pass.
            LedgerVoucherTBLBindingSource.MoveFirst()
            For A = 1 To Val(Limit) - 1

                ' One LedgerVoucherTBL row per grid row, holding both sides: cell 8 is the credit
                ' ledger, cell 9 the debit ledger, cell 13 the amount and cell 7 the serial
                ' number.
                Dim query23 As New SqlCommand("insert into LedgerVoucherTBL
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
LedSinAmount,
LedSinInwords,
LedSinUser,
LedSinSno,
LedSingGroupLed2,
LedSingUnderLed2,
LedSingChqNo,
LedSinDateTime,
LedSinEmployee)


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
@LLedSinAmount,
@LLedSinInwords,
@LLedSinUser,
@LLedSinSno,
@LLedSingGroupLed2,
@LLedSingUnderLed2,
@LLedSingChqNo,
@LLedSinDateTime,
@LLedSinEmployee)", connection3)
                query23.Parameters.Add("@LLedSinVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                query23.Parameters.Add("@LLedSinVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                query23.Parameters.Add("@LLedSinBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                ' The voucher number is sent as Money through Val, so the text "42" is stored as
                ' 42.
                query23.Parameters.Add("@LLedSinVoucherNo", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                query23.Parameters.Add("@LLedSinVoucherDate", SqlDbType.Date).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
                query23.Parameters.Add("@LLedSinPosingDate", SqlDbType.Date).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
                query23.Parameters.Add("@LLedSinDebitLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                query23.Parameters.Add("@LLedSingGroupLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
                query23.Parameters.Add("@LLedSingUnderLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
                query23.Parameters.Add("@LLedSinCreditLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                query23.Parameters.Add("@LLedSinGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
                query23.Parameters.Add("@LLedSinUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
                query23.Parameters.Add("@LLedSinNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                query23.Parameters.Add("@LLedSinAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
                query23.Parameters.Add("@LLedSinInwords", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
                query23.Parameters.Add("@LLedSinUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                query23.Parameters.Add("@LLedSinSno", SqlDbType.Money).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                query23.Parameters.Add("@LLedSingChqNo", SqlDbType.VarChar).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
                query23.Parameters.Add("@LLedSinEmployee", SqlDbType.VarChar).Value = ComboBox2.Text
                ' Joins the date and time display texts into one string; for a new voucher the
                ' time is the one stamped at the start of this handler.
                query23.Parameters.Add("@LLedSinDateTime", SqlDbType.VarChar).Value = VCDate.Text & " - " & TimePicker.Text
                ' connection3 is opened and closed once per row, so it must be closed before the
                ' next pass reaches this line.
                connection3.Open()
                Dim i23 As Integer
                i23 = query23.ExecuteNonQuery
                If i23 = 1 Then

                Else


                    MsgBox("Error")

                End If

                connection3.Close()
                ' Advancing the binding source moves the grid's CurrentRow, which the next pass
                ' reads.
                Me.LedgerVoucherTBLBindingSource.MoveNext()


            Next
            ' Resets the position so the next loop starts again from the first grid row.
            Me.LedgerVoucherTBLBindingSource.MoveFirst()

            Dim Limit78 As Integer = LedgerVoucherTBLDataGridView.RowCount + 1

            Me.LedgerVoucherTBLBindingSource.MoveFirst()
            ' Second pass, credit side. Each grid row becomes a LedgerMainTBL row for the ledger
            ' in cell 8, with Cr set to cell 13, Dr set to 0, and the opposite ledger (cell 9)
            ' kept in Ledger2.
            For A2 = 1 To Val(Limit78) - 1

                Dim query78 As New SqlCommand("insert into LedgerMainTBL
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
@LLedEmployee)", connection4)
                query78.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                query78.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                query78.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                ' Both LedDate and LedChqDate take cell 6, the posting date, not the voucher date
                ' in cell 5.
                query78.Parameters.Add("@LLedDate", SqlDbType.Date).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
                query78.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                query78.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                query78.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                query78.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                query78.Parameters.Add("@LLedCr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
                query78.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                query78.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                ' These rows always get fixed defaults: placeholder in-words text, zero balance,
                ' settled and balance amounts, status "0", and identity "NormalAccounts".
                query78.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
                query78.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
                query78.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
                query78.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                query78.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                query78.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                query78.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                query78.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
                query78.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
                query78.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                query78.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                query78.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = Me.ComboBox2.Text
                connection4.Open()
                Dim i78 As Integer
                i78 = query78.ExecuteNonQuery
                If i78 = 1 Then

                Else


                    MsgBox("Error")

                End If
                connection4.Close()
                Me.LedgerVoucherTBLBindingSource.MoveNext()


            Next
            Me.LedgerVoucherTBLBindingSource.MoveFirst()
            Dim Limit79 As Integer = LedgerVoucherTBLDataGridView.RowCount + 1

            Me.LedgerVoucherTBLBindingSource.MoveFirst()
            ' Third pass, debit side, mirroring the second pass. Example: a row with cell 8
            ' "Cash", cell 9 "Rent" and amount 500 gives Cash Cr 500 with Ledger2 Rent in pass
            ' two, and Rent Dr 500 with Ledger2 Cash here. Each grid row therefore yields three
            ' rows in total.
            For A3 = 1 To Val(Limit79) - 1

                Dim query79 As New SqlCommand("insert into LedgerMainTBL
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
@LLedEmployee)", connection5)
                query79.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                query79.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                query79.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                query79.Parameters.Add("@LLedDate", SqlDbType.Date).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
                query79.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
                query79.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
                query79.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                query79.Parameters.Add("@LLedDr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
                query79.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                query79.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                query79.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                query79.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
                ' Group and under for the debit ledger come from cells 16 and 17, the same cells
                ' LedgerVoucherTBL stores as LedSingGroupLed2 and LedSingUnderLed2.
                query79.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
                query79.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
                query79.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                query79.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                query79.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                query79.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                query79.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
                query79.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
                query79.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                query79.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = Me.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                query79.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = Me.ComboBox2.Text
                connection5.Open()
                Dim i79 As Integer
                i79 = query79.ExecuteNonQuery
                If i79 = 1 Then

                Else


                    MsgBox("Error")

                End If
                connection5.Close()
                Me.LedgerVoucherTBLBindingSource.MoveNext()


            Next
            ' Leaves the binding source back on the first record after the last pass.
            Me.LedgerVoucherTBLBindingSource.MoveFirst()



            ' From here on, any runtime error jumps to err, shows its message and ends the handler.
            ' The database steps above are not covered by this.
            On Error GoTo err
            ' Preview mode hands the title and number to JournalPrintFrm, waits for its modal
            ' dialog to close, then closes this form.
            If PrintModeTextBox.Text = "Show Print Preview" Then
                JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                TempVcno.Text = ""
                JournalPrintFrm.ShowDialog()

                Me.Close()
            End If
            ' Save-without-print closes the form, empties all SqlClient connection pools and
            ' starts MenueFrm.Timer1. For any other PrintModeTextBox value the form stays open
            ' with the save button still disabled.
            If PrintModeTextBox.Text = "Save Without Print" Then
                TempVcno.Text = ""
                Me.Close()
                SqlConnection.ClearAllPools()
                MenueFrm.Timer1.Enabled = True
            End If
' Normal flow also falls through to this label; Err.Number is 0 then, so no message is shown.
err:
            If Err.Number <> 0 Then MsgBox(Err.Description)
        End If

    End Sub


End Class
