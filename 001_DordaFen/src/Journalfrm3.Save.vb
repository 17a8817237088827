' Saves a journal voucher from the form's grid, either as a new voucher or, when Alter is checked,
' as an edit of an existing one. The click handler first stops if Label9 shows a nonzero settled
' total, if the package is POS, if the grid is empty or if the user is blocked from creating
' vouchers. It then numbers a new voucher from VoucherSettingTBL and stamps the header values into
' every grid row. Next it logs the action to ActivityMonitor2. Each grid row is written to
' LedgerVoucherTBL, and as a credit line and a debit line to LedgerMainTBL, inside one transaction
' on con2. Afterwards a single-row voucher with a Customer or Supplier group opens bill-wise
' settlement; otherwise the print mode decides between a preview and closing.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class Journalfrm3
    Inherits System.Windows.Forms.Form

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' On edit, this sums the settled amounts that BVSettle already holds for this voucher
        ' name, number and branch. A nonzero sum stops the save further down, because the ledger
        ' rows for this voucher are about to be deleted and re-inserted.
        If Alter.Checked = True Then

            '''''''''Bill Adjust Settled''''''''''''''''''''''''''''
            con6.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If con6.State = ConnectionState.Open Then
                con6.Close()
            End If
            con6.Open()
            cmd6 = con6.CreateCommand
            cmd6.CommandType = CommandType.Text
            cmd6.CommandText = "SELECT * FROM BVSettle where SettledVCName = @VCName and SettledVCNo = @VCNo and Branch = @Branch"
            cmd6.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd6.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd6.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd6.ExecuteNonQuery()
            Dim DT6 As New DataTable
            Dim SDA6 As New SqlDataAdapter(cmd6)
            SDA6.Fill(DT6)
            ' The settlement rows are bound to DataGridView2, and the total is read back from grid
            ' column index 5. The sum therefore depends on the column order that SELECT * returns
            ' from BVSettle.
            DataGridView2.DataSource = DT6
            con6.Close()

            Dim j6 As String = 0
            ' Adds cell 5 of every bound row into j6. With no settlement rows the loop body never
            ' runs and the total stays 0.
            For k6 = 0 To DataGridView2.RowCount - 1
                j6 = j6 + DataGridView2.Rows(k6).Cells(5).Value
            Next
            Label9.Text = j6
            Dim ComDecAm3 As String
            ' Builds a composite format string from the company decimal setting. For example, a
            ' setting of N2 gives {0:N2}, which turns 1234.5 into 1,234.50.
            ComDecAm3 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            Label9.Text = String.Format(ComDecAm3, CDbl(Label9.Text))
            ' Group separators are removed so that Val below reads the whole number. Val stops at
            ' the first comma, so 1,234.50 would read as 1, while 1234.50 reads as 1234.5.
            Label9.Text = Label9.Text.Replace(",", String.Empty)
        End If
        ' This check runs in both modes. For a new voucher Label9 is not recomputed above, so the
        ' test uses whatever Label9 already holds.
        If Val(Label9.Text) <> 0 Then
            MsgBox("This is BillWise Settled Voucher. Please Remove All Settlements Before Update.")
            ' Shows BillAsignedPNL and leaves before any ledger table is touched.
            BillAsignedPNL.Visible = True
            Exit Sub
        End If
        ' The voucher name reaches MenueFrm before the package check, so it is set even when the
        ' form closes at the next step.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text

        ' The POS package may not use this form. The form closes before anything is written.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
            Exit Sub
        End If
        RebuildRows(LedgerVoucherTBLDataGridView)
        ' RowCount is compared with the string 0, which VB converts to a number. An empty grid
        ' returns before SaveBtn2 is disabled.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            MsgBox("Cant Save without entries.")
            Return
        End If
        SaveBtn2.Enabled = False


        If Alter.Checked = False Then
            ' A new voucher takes the current time, while an edit keeps the time already loaded.
            ' The picker's text later goes into LedSinDateTime.
            TimePicker.Value = DateTime.Now
        End If

        ' Narrows the permission binding to the current user and this voucher name, so the grid's
        ' current row holds that user's rule. Column 3 holding Block stops only new vouchers;
        ' edits pass.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'" & "and PVoucher ='" & TittleHead.Text & "'"
        If UsrPrmissDataGridView.CurrentRow.Cells(3).Value = "Block" And Alter.Checked = False Then
            MsgBox("User Permission Blocked For New Creation")
            Return
        End If

        ' On edit, every LedgerVoucherTBL and LedgerMainTBL row for this voucher number, branch
        ' and name is deleted. The rows are then re-inserted below under the same number. This is
        ' why the settlement check must come first. The deletes and the ledger inserts below run
        ' on con2 in one transaction, so an insert that throws rolls the deletes back too.
        con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
        ' Closes con2 if it is still open, for instance after an earlier save that threw before
        ' reaching the close after the transaction.
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        ' Leaving this Using block without Commit disposes the transaction, which rolls back every
        ' command enlisted in it.
        Using saveTrans As SqlTransaction = con2.BeginTransaction()
        If Alter.Checked = True Then
            ''''''''''''''''''ledgervoucher delete'''''''''''''''''''
            cmd2 = con2.CreateCommand
            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless the command carries that transaction.
            cmd2.Transaction = saveTrans
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VCNo and LedSinBranch = @Branch and LedSinVoucherName = @VCName"
            cmd2.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd2.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd2.ExecuteNonQuery()

            '''''''''''''''''''ledgermain delete''''''''''''''
            cmd3 = con2.CreateCommand
            cmd3.Transaction = saveTrans
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VCNo and LedBranch = @Branch and LedVoucherName = @VCName"
            cmd3.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd3.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd3.ExecuteNonQuery()

        End If
        If Alter.Checked = False Then
            ' Reads the last used number through Form1's connection string on its own connection,
            ' con23, outside saveTrans. Neither this read nor the counter updates below are rolled
            ' back with the ledger rows.
            con23.ConnectionString = Form1.DTConText.Text
            If con23.State = ConnectionState.Open Then
                con23.Close()
            End If
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VCName and VoucherBranch = @Branch"
            cmd23.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd23.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd23.ExecuteNonQuery()
            Dim vv As String
            Dim DR23 As SqlDataReader = cmd23.ExecuteReader
            If DR23.Read Then
                vv = DR23.Item(0).ToString
            End If
            con23.Close()
            ' The new number is one past the stored one; for example, a LastINVNo of 41 makes this
            ' voucher number 42.
            VcNoTxt.Text = Val(vv) + 1
        End If
        ' A new voucher writes its number into both LastVcNoB and LastINVNo, and LastINVNo is what
        ' the next new voucher reads above. An edit sets only LastVcNoB, to the edited number.
        If Alter.Checked = False Then

            ''''''''''''''''''''''''''Voucher Setting Update''''''''''''''''''''

            con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con15.State = ConnectionState.Open Then
                con15.Close()
            End If
            con15.Open()
            cmd15 = con15.CreateCommand
            cmd15.CommandType = CommandType.Text
            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VCNo where VoucherName = @VCName and VoucherBranch = @Branch"
            cmd15.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd15.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd15.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd15.ExecuteNonQuery()
            con15.Close()


            con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VCNo where VoucherName = @VCName and VoucherBranch = @Branch"
            cmd16.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Else

            con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            cmd16.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VCNo where VoucherName = @VCName and VoucherBranch = @Branch"
            cmd16.Parameters.AddWithValue("@VCNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VCName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        End If
        ''''''''''Activity Monitor

        Dim nnnn1 As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
        ' The loop walks the rows by moving the binding source and reading the grid's CurrentRow,
        ' so it depends on the grid following that source's position. The same pattern drives the
        ' three insert loops below.
        LedgerVoucherTBLBindingSource.MoveFirst()
        For h2 As Integer = 1 To Val(nnnn1) - 1

            ' Copies the voucher date, posting date, cheque number and employee from the header
            ' into cells 5, 6, 18 and 19 of every row.
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = ChqNoTxt.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = ComboBox2.Text
            LedgerVoucherTBLBindingSource.MoveNext()

        Next
        LedgerVoucherTBLBindingSource.MoveFirst()
        ' MainDate and MainTime are refreshed here because their text forms AMDateTime in the log
        ' row.
        MdiMainFrm.MainDate.Value = DateTime.Now()
        MdiMainFrm.MainTime.Value = DateTime.Now()
        Dim cmdM As SqlCommand
        ' The log row is written on connectionAM, outside saveTrans and before the ledger inserts.
        ' A logged New or Edit therefore remains even if the ledger transaction later rolls back.
        cmdM = New SqlCommand("insert into ActivityMonitor2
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

        cmdM.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
        cmdM.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text & " - " & MdiMainFrm.MainTime.Text
        cmdM.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
        cmdM.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
        If Alter.Checked = True Then
            cmdM.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Edit"
        Else
            cmdM.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "New"
        End If
        cmdM.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        ' The voucher type comes from column 1 of the current row in the voucher settings grid.
        ' Every ledger row below uses this same value.
        cmdM.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        cmdM.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
        cmdM.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
        cmdM.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Total Amount : " & BillAmountNet.Text
        If connectionAM.State = ConnectionState.Open Then
            connectionAM.Close()
        End If
        connectionAM.Open()
        Dim Reg As Integer
        Reg = cmdM.ExecuteNonQuery
        ' A row count other than 1 only shows Error; the save carries on.
        If Reg = 1 Then

        Else
            MsgBox("Error")
        End If
        connectionAM.Close()
        ''''''''''''''''''''''LedgerVoucher

        Dim nnnn11 As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
        LedgerVoucherTBLBindingSource.MoveFirst()
        For i As Integer = 1 To Val(nnnn11) - 1
            Dim cmd1NNNM As SqlCommand
            ' Writes one LedgerVoucherTBL row per grid row. Cell 9 is the debit ledger, cell 8 the
            ' credit ledger, cell 13 the amount and cell 7 the serial number.
            cmd1NNNM = New SqlCommand("insert into LedgerVoucherTBL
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
@LLedSinEmployee)", con2, saveTrans)

            cmd1NNNM.Parameters.Add("@LLedSinVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            cmd1NNNM.Parameters.Add("@LLedSinVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            cmd1NNNM.Parameters.Add("@LLedSinBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' The voucher number is stored as Money from Val of the text, so 42 is stored as 42
            ' and non-numeric text gives 0.
            cmd1NNNM.Parameters.Add("@LLedSinVoucherNo", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            cmd1NNNM.Parameters.Add("@LLedSinVoucherDate", SqlDbType.Date).Value = VCDate.Value
            cmd1NNNM.Parameters.Add("@LLedSinPosingDate", SqlDbType.Date).Value = PostingDate.Value
            cmd1NNNM.Parameters.Add("@LLedSinDebitLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            cmd1NNNM.Parameters.Add("@LLedSingGroupLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            cmd1NNNM.Parameters.Add("@LLedSingUnderLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
            cmd1NNNM.Parameters.Add("@LLedSinCreditLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            cmd1NNNM.Parameters.Add("@LLedSinGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
            cmd1NNNM.Parameters.Add("@LLedSinUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
            cmd1NNNM.Parameters.Add("@LLedSinNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            cmd1NNNM.Parameters.Add("@LLedSinAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            cmd1NNNM.Parameters.Add("@LLedSinInwords", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
            cmd1NNNM.Parameters.Add("@LLedSinUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            cmd1NNNM.Parameters.Add("@LLedSinSno", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            cmd1NNNM.Parameters.Add("@LLedSingChqNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
            cmd1NNNM.Parameters.Add("@LLedSinEmployee", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
            ' Stored as text: the voucher date text and the time picker text joined by a spaced
            ' dash, not as a date value.
            cmd1NNNM.Parameters.Add("@LLedSinDateTime", SqlDbType.VarChar).Value = VCDate.Text + " - " + TimePicker.Text
            ' Each row runs in the save's transaction on con2. An exception partway through rolls
            ' back the rows already inserted and the deletes above.
            Dim Reg6 As Integer
            Reg6 = cmd1NNNM.ExecuteNonQuery
            ' A count other than 1 shows Error but neither stops the loop nor rolls anything back.
            ' Only an exception ends the transaction early.
            If Reg6 = 1 Then

            Else
                MsgBox("Error")
            End If
            LedgerVoucherTBLBindingSource.MoveNext()
        Next
        LedgerVoucherTBLBindingSource.MoveFirst()
        '''''''''''''''''''''''ledgermain''''''''''''''''''''

        Dim nnnn1NM As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
        LedgerVoucherTBLBindingSource.MoveFirst()
        For i1 As Integer = 1 To Val(nnnn1NM) - 1
            Dim cmd11NM As SqlCommand
            ' The first LedgerMainTBL pass posts the credit side of each grid row. The ledger
            ' comes from cell 8, Cr is the amount and Dr is 0. The debit ledger from cell 9 is
            ' kept in Ledger2 as the counter account.
            cmd11NM = New SqlCommand("insert into LedgerMainTBL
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


            cmd11NM.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            cmd11NM.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            cmd11NM.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' LedDate and LedChqDate both take the posting date, while LedgerVoucherTBL keeps the
            ' voucher date separately.
            cmd11NM.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value
            cmd11NM.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            cmd11NM.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            cmd11NM.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            cmd11NM.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
            cmd11NM.Parameters.Add("@LLedCr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            cmd11NM.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            cmd11NM.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            cmd11NM.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
            cmd11NM.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
            cmd11NM.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
            cmd11NM.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            ' Each posted line starts fully open: the balance amount equals the amount, the
            ' settled amount is 0 and the status is Non Settled.
            cmd11NM.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            cmd11NM.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
            cmd11NM.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            cmd11NM.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
            cmd11NM.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
            cmd11NM.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            cmd11NM.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            cmd11NM.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text

            Dim Reg67 As Integer
            Reg67 = cmd11NM.ExecuteNonQuery
            If Reg67 = 1 Then

            Else
                MsgBox("Error")
            End If
            LedgerVoucherTBLBindingSource.MoveNext()
        Next
        LedgerVoucherTBLBindingSource.MoveFirst()


        Dim nnnn1NMMM As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
        LedgerVoucherTBLBindingSource.MoveFirst()
        For i1NM As Integer = 1 To Val(nnnn1NMMM) - 1
            Dim cmd11NMMM As SqlCommand
            ' The second pass posts the debit side of the same rows. The ledger comes from cell 9,
            ' Dr is the amount and Cr is 0, group and under come from cells 16 and 17, and cell 8
            ' goes to Ledger2. For example, a row of 500 yields a Cr 500 line for the cell 8
            ' ledger and a Dr 500 line for the cell 9 ledger, so the voucher's totals match.
            cmd11NMMM = New SqlCommand("insert into LedgerMainTBL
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


            cmd11NMMM.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            cmd11NMMM.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            cmd11NMMM.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd11NMMM.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value
            cmd11NMMM.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            cmd11NMMM.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            cmd11NMMM.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            cmd11NMMM.Parameters.Add("@LLedDr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            cmd11NMMM.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
            cmd11NMMM.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            cmd11NMMM.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            cmd11NMMM.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
            cmd11NMMM.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            cmd11NMMM.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
            cmd11NMMM.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            cmd11NMMM.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            cmd11NMMM.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "Non Settled"
            cmd11NMMM.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            cmd11NMMM.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
            cmd11NMMM.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
            cmd11NMMM.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            cmd11NMMM.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            cmd11NMMM.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text

            Dim Reg1111 As Integer
            Reg1111 = cmd11NMMM.ExecuteNonQuery
            If Reg1111 = 1 Then

            Else
                MsgBox("Error")
            End If
            LedgerVoucherTBLBindingSource.MoveNext()
        Next
        LedgerVoucherTBLBindingSource.MoveFirst()
        ' Commit happens only after all three insert loops finish, so the deletes and the new
        ' ledger rows become visible together.
        saveTrans.Commit()
        End Using
        con2.Close()

        ' A single-row voucher goes to bill-wise settlement instead of printing if its credit-side
        ' group in cell 10 is Customer or its debit-side group in cell 16 is Supplier. After
        ' MoveFirst, the current row is that one row.
        If LedgerVoucherTBLDataGridView.RowCount = "1" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = "Customer" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = "Supplier" Then

                ' BillWiseSettle02 receives the voucher name and number, both ledgers, the print
                ' mode and the net amount. It is shown as an MDI child before this form closes.
                BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                BillWiseSettle02.crledtext.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                BillWiseSettle02.drledtxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                BillWiseSettle02.backvouchername.Text = TittleHead.Text
                BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                BillWiseSettle02.printpermission.Text = PrintModeTextBox.Text
                BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text
                BillWiseSettle02.MdiParent = MdiMainFrm
                BillWiseSettle02.Show()
                Me.Close()

            Else
                ' Any runtime error from here jumps to label 10. The remaining print and close
                ' steps are skipped and the error is shown, even though the voucher is already saved.
                On Error GoTo 10
                ' Show Print Preview opens JournalPrintFrm modally for this voucher and closes
                ' this form once the preview returns. A print mode matching neither checked text
                ' leaves the form open.
                If PrintModeTextBox.Text = "Show Print Preview" Then
                    JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                    JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                    TempVcno.Text = ""
                    JournalPrintFrm.ShowDialog()
                    Me.Close()
                End If
                If PrintModeTextBox.Text = "Save Without Print" Then
                    TempVcno.Text = ""
                    Me.Close()
                    ' ClearAllPools empties every SqlClient connection pool in the process, so
                    ' later connections open fresh. MenueFrm's timer is then started.
                    SqlConnection.ClearAllPools()
                    MenueFrm.Timer1.Enabled = True

                End If
10:
                If Err.Number <> 0 Then MsgBox(Err.Description)
            End If
        Else
            ' Vouchers with more than one grid row skip settlement and go straight to the same
            ' print handling, with label 20 as the error target.
            On Error GoTo 20
            If PrintModeTextBox.Text = "Show Print Preview" Then
                JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                TempVcno.Text = ""
                JournalPrintFrm.ShowDialog()
                Me.Close()
            End If
            If PrintModeTextBox.Text = "Save Without Print" Then
                TempVcno.Text = ""
                Me.Close()
                SqlConnection.ClearAllPools()
                MenueFrm.Timer1.Enabled = True

            End If
20:
        ' Err.Number is nonzero only when a runtime error jumped here; a normal fall-through shows
        ' nothing.
        If Err.Number <> 0 Then MsgBox(Err.Description)
        End If


    End Sub

End Class
