' Saves a receipt or payment voucher from the form's entry grid to the database. It either creates
' a new voucher with a freshly drawn number, or edits one by replacing every row stored under the
' current number. After the guards pass, the header fields are stamped into each grid row and an
' activity row is logged. Each grid row is then written once to LedgerVoucherTBL and twice to
' LedgerMainTBL, as a credit and a debit posting, with optional duty-and-taxes postings. Voucher
' rows and postings share one transaction on con2, but number allocation, the VoucherSettingTBL
' counters and the activity log use their own connections and commit on their own.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class RecPayFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: guards, then the old rows are deleted when editing, then the
    ''' number is drawn and the counters set, then the grid is stamped, the activity is logged, the
    ''' lines and postings are inserted, and the transaction commits before the follow-up form or
    ''' print mode. The deletes must come before the inserts inside saveTrans, or an edit would hold
    ''' old and new rows together. Every grid pass reads CurrentRow while stepping
    ''' LedgerVoucherTBLBindingSource, so each pass assumes that binding source is what moves the
    ''' grid's current row.
    ''' </summary>
    Private Sub SaveBtnn_Click(sender As Object, e As EventArgs) Handles SaveBtnn.Click

        ' The voucher name is copied to the menu form before any guard, so it is set even when the
        ' save is refused just below.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        ' The POS package blocks this feature outright: the form closes and nothing has been
        ' written yet.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
            Exit Sub
        End If

        'ledger Account Lock----------------------------
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
            MsgBox("Cant save on this date, Statement locked on this account.")
            Exit Sub
        End If
        'NEW OR EDIT----------------------------

        RebuildRows(LedgerVoucherTBLDataGridView)
        ' An empty grid ends the save here, before any connection is opened or any voucher number
        ' is taken.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            MsgBox("Cant process without entries.")
            Exit Sub
        End If


        ' Disabled to stop a second click while the save runs. This method never turns it back on,
        ' so any path that leaves the form open leaves the button off.
        SaveBtnn.Enabled = False
        ' A new voucher takes the current time, which is later written into LedSinDateTime; an
        ' edit keeps the time already shown.
        If Alter.Checked = False Then
            TimePicker.Value = Date.Now
        End If
        'EDIT FUNCTION----------------------------------------------------------
        '--step1 back update

        '---------------------------------Back Updation  LED-------------------------
        'Ledger&invoice-Backupdation whilee alter is checkeed
        con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
        ' con2 is a shared field, so a connection left open by an earlier call is closed before it
        ' is opened again with the rebuilt connection string.
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        ' The connection must be open before BeginTransaction can be called on it.
        con2.Open()
        ' The deletes, the lines and the postings below run on con2 in one transaction, so an
        ' insert that throws rolls the deletes back too and an edited voucher keeps its rows.
        Using saveTrans As SqlTransaction = con2.BeginTransaction()
        ' Editing replaces rather than updates. Every line and posting stored under this voucher
        ' number, branch and voucher name is deleted, and the inserts below write the whole grid
        ' back. The match uses the number in VcNoTxt, so that field must still hold the number the
        ' voucher was loaded with.
        If Alter.Checked = True Then


            'VOUCHER SUB TABLE()
            cmd2 = con2.CreateCommand
            ' The transaction must be attached, because SqlClient refuses to run a command on a
            ' connection that has a pending local transaction unless the command carries it.
            cmd2.Transaction = saveTrans
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VoucherNo and LedSinBranch = @Branch and LedSinVoucherName = @VoucherName"
            cmd2.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
            cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd2.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            ' The deleted-row count is not checked, so a number with no stored lines deletes
            ' nothing and the save continues.
            cmd2.ExecuteNonQuery()
            'LEDGER TABLE
            cmd3 = con2.CreateCommand
            cmd3.Transaction = saveTrans
            cmd3.CommandType = CommandType.Text
            ' The duty-and-taxes postings carry the same voucher number, branch and name as the
            ' main postings, so this delete removes them too before they are rebuilt.
            cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VoucherNo and LedBranch = @Branch and LedVoucherName = @VoucherName"
            cmd3.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
            cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd3.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd3.ExecuteNonQuery()

        End If


        ' Only a new voucher draws a number; an edit keeps the one already in VcNoTxt.
        If Alter.Checked = False Then


            '------------------------------------------------------
            '--update backcount-----------------------------------------------------
            con23.ConnectionString = Form1.DTConText.Text
            ' con23 takes its connection string from Form1 and is not part of saveTrans. A number
            ' drawn here therefore stays consumed even if the voucher transaction rolls back
            ' later.
            If con23.State = ConnectionState.Open Then
                con23.Close()
            End If
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            ' The stored last number is advanced and read in one transaction, so each save takes
            ' its own number.
            cmd23.CommandText = "BEGIN TRANSACTION; UPDATE VoucherSettingTBL SET LastINVNo = CAST(ISNULL(LastINVNo, '0') AS bigint) + 1 WHERE VoucherName = @VoucherName and VoucherBranch = @Branch; SELECT CAST(LastINVNo AS bigint) - 1 FROM VoucherSettingTBL WHERE VoucherName = @VoucherName and VoucherBranch = @Branch; COMMIT TRANSACTION"
            cmd23.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd23.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            ' The batch increments LastINVNo and then selects the new value minus one, so the
            ' reader returns the value before the increment. If no settings row matches this
            ' voucher name and branch, the update changes nothing and the select returns no row.
            Dim dr As SqlDataReader = cmd23.ExecuteReader()
            Dim RowIDinvn As String
            ' Example: a stored LastINVNo of 41 becomes 42, the select returns 41, and VcNoTxt is
            ' set to 41 + 1 = 42, the value now stored.
            If dr.Read() Then
                RowIDinvn = dr(0).ToString()
            End If
            ' Closing the connection also closes the reader dr, which is not closed separately.
            con23.Close()

            'identify the highest number for voucher----------------------------------------
            VcNoTxt.Text = Val(RowIDinvn) + 1
        End If
        'backvoucher updation
        If Alter.Checked = False Then
            'back voucher count update
            con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

            ' For a new voucher, LastVcNoB is set to the number just drawn, on its own connection
            ' and committed at once.
            If con15.State = ConnectionState.Open Then
                con15.Close()
            End If
            con15.Open()
            cmd15 = con15.CreateCommand
            cmd15.CommandType = CommandType.Text
            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VoucherNo where VoucherName = @VoucherName and VoucherBranch = @Branch"
            cmd15.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
            cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd15.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd15.ExecuteNonQuery()
            con15.Close()
            'invoice no update
            con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            ' The WHERE guard only ever raises LastINVNo. Right after the draw, the stored value
            ' already equals VcNoTxt (42 = 42 in the example above), so this update normally
            ' matches no row. It changes the counter only when VcNoTxt holds a larger number.
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @VoucherNo where VoucherName = @VoucherName and VoucherBranch = @Branch and CAST(ISNULL(LastINVNo, '0') AS bigint) < CAST(@VoucherNo AS bigint)"
            cmd16.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        Else
            'back voucher count update
            con16.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

            ' An edit records its number in LastVcNoB but leaves LastINVNo alone, so editing never
            ' moves the counter that new numbers are drawn from.
            If con16.State = ConnectionState.Open Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            cmd16.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @VoucherNo where VoucherName = @VoucherName and VoucherBranch = @Branch"
            cmd16.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd16.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()
        End If
        'update across the grid-------------------------------------------------
        Dim r As Integer
        ' r is RowCount + 1 and the loop runs to r - 1, once per grid row. With 3 rows, r is 4 and
        ' jj runs from 1 to 3; the same pattern repeats in every pass below.
        r = (LedgerVoucherTBLDataGridView.RowCount() + 1)
        ' The header values are stamped into every row before anything is inserted. The inserts
        ' read the dates, cheque number, party, tax number, project reference, tax category and
        ' employee from these cells, not from the header controls.
        LedgerVoucherTBLBindingSource.MoveFirst()
        Dim jj As Integer
        For jj = 1 To Val(r) - 1
            'UPDATION----
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value = ChqNoTxt.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(22).Value = PartyMain.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(23).Value = TaxNoTXT.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value = ProjectRefLbl.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(25).Value = ComboBox1.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value = ComboBox2.Text
            ' For a Receipt, the chosen account fills the debit side: cell 9, with its type and
            ' under values in cells 19 and 20. The inserts read cell 9 as the debit ledger and
            ' cells 19 and 20 as its group and under.
            If VoucherTypeLabel1.Text = "Receipt" Then
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = Accounts.Text '-----dr ledger
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = LedLedgerTypeTextBox2.Text
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = LedgerUnderTextBox2.Text
            End If
            ' For a Payment, the account fills the credit side instead: cell 8, with cells 10 and
            ' 11 as its group and under. Any other VoucherTypeLabel1 text leaves both sides as
            ' they were entered in the grid.
            If VoucherTypeLabel1.Text = "Payment" Then
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = Accounts.Text
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox2.Text
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox2.Text
            End If
            '
            LedgerVoucherTBLBindingSource.MoveNext()
        Next


        ' Returned to the first row because each later pass starts from the grid's current row.
        LedgerVoucherTBLBindingSource.MoveFirst()

        '---activitymonitor---
        Dim conamon As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

        ' MainDate and MainTime are set to now so that their displayed text can be joined into
        ' AMDateTime. The activity row goes through its own connection, conamon, outside
        ' saveTrans, so it is kept even if the voucher inserts later roll back.
        MdiMainFrm.MainDate.Value = Date.Now
        MdiMainFrm.MainTime.Value = Date.Now
        Dim newcustom1 As New SqlClient.SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", conamon)


        'adding parameter

        newcustom1.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
        ' The stored text follows whatever display format those two pickers use; it is not a date
        ' value.
        newcustom1.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
        newcustom1.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
        newcustom1.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text


        ' The action is Edit or New according to the same Alter flag that chose between deleting
        ' old rows and drawing a new number.
        If Alter.Checked = True Then
            newcustom1.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Edit"
        Else
            newcustom1.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "New"
        End If

        newcustom1.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        ' The voucher type comes from cell 1 of the current row of VoucherSettingTBLDataGridView.
        ' The same expression supplies the type for every line and posting below.
        newcustom1.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        newcustom1.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
        newcustom1.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
        ' The notes join the displayed gross, tax and net totals exactly as text, with no number
        ' formatting applied here.
        newcustom1.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Gross Amt : " + GrossTot.Text + ", Trax Total : " + TaxTotal.Text + ", Net Amount : " + BillAmountNet.Text


        If conamon.State = ConnectionState.Open Then
            conamon.Close()
        End If
        conamon.Open()

        ' An affected-row count other than one only shows a message; the save carries on.
        If newcustom1.ExecuteNonQuery = 1 Then

        Else
            MsgBox("Error")
        End If

        conamon.Close()



        '----voucher sub table-------------

        Dim i As Integer
        ' One LedgerVoucherTBL line is written per grid row, read from whichever row the binding
        ' source is on, inside saveTrans on con2.
        i = (LedgerVoucherTBLDataGridView.RowCount() + 1)
        LedgerVoucherTBLBindingSource.MoveFirst()
        Dim j As Integer
        For j = 1 To Val(i) - 1
            'adding command

            Dim newCMD As New SqlClient.SqlCommand("insert into LedgerVoucherTBL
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
@LLedSinEmployee)", con2, saveTrans)


            'adding parameter
            newCMD.Parameters.Add("@LLedSinVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            newCMD.Parameters.Add("@LLedSinVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            newCMD.Parameters.Add("@LLedSinBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' Val reads the leading number from the VcNoTxt text and sends it as Money; for
            ' example, a text of 42 is stored as 42.
            newCMD.Parameters.Add("@LLedSinVoucherNo", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            newCMD.Parameters.Add("@LLedSinVoucherDate", SqlDbType.Date).Value = VCDate.Value
            newCMD.Parameters.Add("@LLedSinPosingDate", SqlDbType.Date).Value = PostingDate.Value
            ' Cell 9 is the debit ledger and cell 8 the credit ledger. Cells 19 and 20 belong to
            ' the debit side and cells 10 and 11 to the credit side, the same split the header
            ' stamping used.
            newCMD.Parameters.Add("@LLedSinDebitLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            newCMD.Parameters.Add("@LLedSingGroupLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
            newCMD.Parameters.Add("@LLedSingUnderLed2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value
            newCMD.Parameters.Add("@LLedSinCreditLedger", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            newCMD.Parameters.Add("@LLedSinGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
            newCMD.Parameters.Add("@LLedSinUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
            newCMD.Parameters.Add("@LLedSinNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            newCMD.Parameters.Add("@LLedSingGrandTotal", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value
            newCMD.Parameters.Add("@LLedSingTaxPer", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
            newCMD.Parameters.Add("@LLedSingTaxAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value
            ' Cell 16 is the line amount and cell 15 its tax amount. The same cells feed the
            ' ledger postings and the duty-and-taxes rows below.
            newCMD.Parameters.Add("@LLedSinAmount", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            newCMD.Parameters.Add("@LLedSinInwords", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value
            newCMD.Parameters.Add("@LLedSinUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            ' Cell 7 is the line's serial number. It becomes LedSinSno here and LedSNo in both
            ' posting passes.
            newCMD.Parameters.Add("@LLedSinSno", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            newCMD.Parameters.Add("@LLedSingChqNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
            newCMD.Parameters.Add("@LLedSingParty", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(22).Value
            newCMD.Parameters.Add("@LLedSingTaxNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(23).Value
            newCMD.Parameters.Add("@LLedSingProjectRef", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value
            newCMD.Parameters.Add("@LLedTAXCatShortNo", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(25).Value
            newCMD.Parameters.Add("@LLedSinEmployee", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value


            ' Every line is stored with payment status UnVerified, for a new voucher and an edit
            ' alike.
            newCMD.Parameters.Add("@LLedPaymentStatus", SqlDbType.VarChar).Value = "UnVerified"


            ' The date-time is stored as text joined from the displayed voucher date and time, not
            ' as a typed date.
            newCMD.Parameters.Add("@LLedSinDateTime", SqlDbType.VarChar).Value = VCDate.Text + " - " + TimePicker.Text


            ' Each line runs in the save's transaction on con2, so an insert that throws rolls
            ' back the lines already written and the deletes above.

            'check i true so i can execute
            If newCMD.ExecuteNonQuery = 1 Then

            Else
                ' As with the activity row, an unexpected count shows a message but does not stop
                ' the loop or the commit.
                MsgBox("Error")

            End If

            ' Advancing the binding source moves the grid's CurrentRow to the next line for the
            ' next pass of the loop.
            LedgerVoucherTBLBindingSource.MoveNext()
        Next

        LedgerVoucherTBLBindingSource.MoveFirst()
        '---LEDGER TABLE-----------------
        'adding command
        Dim nr As Integer
        ' First posting pass: each grid row credits the cell-8 ledger with the line amount, and
        ' Ledger2 names the cell-9 ledger on the other side.
        nr = (LedgerVoucherTBLDataGridView.RowCount() + 1)
        LedgerVoucherTBLBindingSource.MoveFirst()
        Dim jr As Integer
        For jr = 1 To Val(nr) - 1
            'adding command

            Dim newCMD2 As New SqlClient.SqlCommand("insert into LedgerMainTBL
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


            'adding parameter
            newCMD2.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            newCMD2.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            newCMD2.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' The main postings are dated with the posting date, whereas the duty-and-taxes rows
            ' further down use the voucher date.
            newCMD2.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value

            newCMD2.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            newCMD2.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            newCMD2.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            ' Example: a line amount of 500 in cell 16 gives Dr 0 and Cr 500 here. The second pass
            ' then gives the cell-9 ledger Dr 500 and Cr 0, so every line balances.
            newCMD2.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
            newCMD2.Parameters.Add("@LLedCr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            newCMD2.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            newCMD2.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            ' Balance, settled and balance amounts start at 0, and the status is the text 0. The
            ' words field is a fixed placeholder rather than the grid's cell 17.
            newCMD2.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
            newCMD2.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
            newCMD2.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
            newCMD2.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            newCMD2.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
            newCMD2.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            newCMD2.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            ' The cheque number comes from the header, and the cheque date is set to the posting
            ' date.
            newCMD2.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
            newCMD2.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
            newCMD2.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            newCMD2.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            ' Employee is read from ComboBox2 directly here. LedgerVoucherTBL took it from cell
            ' 26, which the header loop filled from the same combo box.
            newCMD2.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text


            '-----------------insertcommands---------

            'check i true so i can execute
            If newCMD2.ExecuteNonQuery = 1 Then

            Else
                MsgBox("Error")

            End If

            LedgerVoucherTBLBindingSource.MoveNext()
        Next

        LedgerVoucherTBLBindingSource.MoveFirst()
        '  NEXT LEDGER TABLE ENTRY<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        'adding command
        Dim n As Integer
        ' Second posting pass, mirroring the first: it debits the cell-9 ledger with the same
        ' cell-16 amount and names the cell-8 ledger in Ledger2. The debit side's group and under
        ' come from cells 19 and 20.
        n = (LedgerVoucherTBLDataGridView.RowCount() + 1)
        LedgerVoucherTBLBindingSource.MoveFirst()
        Dim j2 As Integer
        For j2 = 1 To Val(n) - 1
            'adding command

            Dim newCMD3 As New SqlClient.SqlCommand("insert into LedgerMainTBL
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


            'adding parameter
            newCMD3.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
            newCMD3.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            newCMD3.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            newCMD3.Parameters.Add("@LLedDate", SqlDbType.Date).Value = PostingDate.Value

            newCMD3.Parameters.Add("@LLedVoucherNumber", SqlDbType.Money).Value = Val(VcNoTxt.Text)
            newCMD3.Parameters.Add("@LLedSNo", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(7).Value
            newCMD3.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            newCMD3.Parameters.Add("@LLedDr", SqlDbType.Money).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            newCMD3.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
            newCMD3.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
            newCMD3.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
            newCMD3.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Inwords Not Generated"
            newCMD3.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
            newCMD3.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value
            newCMD3.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
            newCMD3.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
            newCMD3.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
            newCMD3.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            newCMD3.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
            newCMD3.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
            newCMD3.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
            newCMD3.Parameters.Add("@LLedger2", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            newCMD3.Parameters.Add("@LLedEmployee", SqlDbType.VarChar).Value = ComboBox2.Text


            '-----------------insertcommands---------

            'check i true so i can execute
            If newCMD3.ExecuteNonQuery = 1 Then

            Else
                MsgBox("Error")

            End If

            LedgerVoucherTBLBindingSource.MoveNext()
        Next

        '-----dutyandtaxes adjust----------------

        LedgerVoucherTBLBindingSource.MoveFirst()

        ' Tax postings are added only when the main form enables duty-and-taxes posting and the
        ' tax total parses to a non-zero number. Once that holds, every grid row gets its pair,
        ' including a row whose own tax cell is 0, which posts zero amounts.
        If MdiMainFrm.DutyAndTaxesPostingTextBox.Text = "Enable" And Not Val(TaxTotal.Text) = 0 Then

            'LedgerVoucherTBL--- 

            Dim cp As Integer
            cp = (LedgerVoucherTBLDataGridView.RowCount() + 1)
            LedgerVoucherTBLBindingSource.MoveFirst()
            Dim jp As Integer
            For jp = 1 To Val(cp) - 1

                ' The type is read from VoucherSettingTBLDataGridView, whose current row does not
                ' move in this loop, so every grid row takes the same branch. A type other than
                ' Receipt or Payment posts nothing, but the walk still advances.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt" Then

                    '----------------------------------Receipt
                    '----------------------------------
                    Dim newCMD As New SqlCommand("insert into LedgerMainTBL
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
LedIdendify)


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
@LLedIdendify)", con2, saveTrans)
                    'adding parameter
                    newCMD.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                    newCMD.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    newCMD.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    ' Tax rows are dated with the voucher date and carry serial number 0. The
                    ' voucher number text is converted into the Int parameter when the command
                    ' runs.
                    newCMD.Parameters.Add("@LLedDate", SqlDbType.Date).Value = VCDate.Value
                    newCMD.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                    newCMD.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                    ' On a Receipt, the line's tax is credited to DUTY AND TAXES under Current
                    ' Liabilities.
                    newCMD.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "DUTY AND TAXES"
                    newCMD.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                    ' Val turns the cell value into a number, so a cell whose text is not numeric
                    ' posts 0.
                    newCMD.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value)
                    newCMD.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                    newCMD.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Nill"
                    newCMD.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                    newCMD.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                    newCMD.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                    newCMD.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    newCMD.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                    newCMD.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                    newCMD.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                    newCMD.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

                    'check i true so i can execute
                    If newCMD.ExecuteNonQuery = 1 Then

                    Else
                        MsgBox("Error")

                    End If

                    '-----------------2nd item--------------

                    'adding command

                    Dim newCMD1 As New SqlClient.SqlCommand("insert into LedgerMainTBL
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
LedIdendify)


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
@LLedIdendify)", con2, saveTrans)
                    'adding parameter
                    newCMD1.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                    newCMD1.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    newCMD1.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    newCMD1.Parameters.Add("@LLedDate", SqlDbType.Date).Value = VCDate.Value
                    newCMD1.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                    newCMD1.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                    ' The same tax is debited to the line's credit-side ledger (cell 8), with its
                    ' group and under from cells 10 and 11. Example: a tax of 90 gives DUTY AND
                    ' TAXES Cr 90 and the cell-8 ledger Dr 90.
                    newCMD1.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                    newCMD1.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value)
                    newCMD1.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty And Taxes adjusted"
                    newCMD1.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "nill"
                    newCMD1.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value
                    newCMD1.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value
                    newCMD1.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                    newCMD1.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    newCMD1.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                    newCMD1.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                    newCMD1.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                    newCMD1.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                    '-----------------insertcommands---------

                    'check i true so i can execute
                    If newCMD1.ExecuteNonQuery = 1 Then

                    Else
                        MsgBox("Error")

                    End If


                End If
                '++++++++++++++++++++
                '+++++++++++++++++++++++++++
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Then

                    '----------------------------------Payment
                    '----------------------------------
                    Dim newCMD As New SqlCommand("insert into LedgerMainTBL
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
LedIdendify)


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
@LLedIdendify)", con2, saveTrans)
                    'adding parameter
                    newCMD.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                    newCMD.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    newCMD.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    newCMD.Parameters.Add("@LLedDate", SqlDbType.Date).Value = VCDate.Value
                    newCMD.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                    newCMD.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                    newCMD.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = "DUTY AND TAXES"
                    ' On a Payment the sides swap, and DUTY AND TAXES is debited with the cell-15
                    ' tax.
                    newCMD.Parameters.Add("@LLedDr", SqlDbType.Money).Value = Val(LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value)
                    newCMD.Parameters.Add("@LLedCr", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty and Taxes"
                    newCMD.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Nill"
                    newCMD.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = "Current Liabilities"
                    newCMD.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = "Liabilities"
                    newCMD.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                    newCMD.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                    newCMD.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    newCMD.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                    newCMD.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                    newCMD.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                    newCMD.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"

                    'check i true so i can execute
                    If newCMD.ExecuteNonQuery = 1 Then

                    Else
                        MsgBox("Error")

                    End If

                    '-----------------2nd item--------------

                    'adding command

                    Dim newCMD1 As New SqlClient.SqlCommand("insert into LedgerMainTBL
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
LedIdendify)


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
@LLedIdendify)", con2, saveTrans)
                    'adding parameter
                    newCMD1.Parameters.Add("@LLedVoucherName", SqlDbType.VarChar).Value = TittleHead.Text
                    newCMD1.Parameters.Add("@LLedVoucherType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    newCMD1.Parameters.Add("@LLedBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    newCMD1.Parameters.Add("@LLedDate", SqlDbType.Date).Value = VCDate.Value
                    newCMD1.Parameters.Add("@LLedVoucherNumber", SqlDbType.Int).Value = VcNoTxt.Text
                    newCMD1.Parameters.Add("@LLedSNo", SqlDbType.Int).Value = "0"
                    ' The line's debit-side ledger (cell 9) is credited with the same tax, with
                    ' its group and under from cells 19 and 20. A tax of 90 gives DUTY AND TAXES
                    ' Dr 90 and the cell-9 ledger Cr 90.
                    newCMD1.Parameters.Add("@LLedLedgerName", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                    newCMD1.Parameters.Add("@LLedDr", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedCr", SqlDbType.Money).Value = Val(LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value)
                    newCMD1.Parameters.Add("@LLedBalance", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedNarration", SqlDbType.VarChar).Value = "Duty And Taxes adjusted"
                    newCMD1.Parameters.Add("@LLedInwords", SqlDbType.VarChar).Value = "Nill"
                    newCMD1.Parameters.Add("@LLedGroup", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
                    newCMD1.Parameters.Add("@LLedUnder", SqlDbType.VarChar).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value
                    newCMD1.Parameters.Add("@LLedSettledAmt", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedBalanceAmt", SqlDbType.Money).Value = 0
                    newCMD1.Parameters.Add("@LLedStatus", SqlDbType.VarChar).Value = "0"
                    newCMD1.Parameters.Add("@LLedUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    newCMD1.Parameters.Add("@LLedBank", SqlDbType.VarChar).Value = ""
                    newCMD1.Parameters.Add("@LLedChqNo", SqlDbType.VarChar).Value = ChqNoTxt.Text
                    newCMD1.Parameters.Add("@LLedChqDate", SqlDbType.Date).Value = PostingDate.Value
                    newCMD1.Parameters.Add("@LLedIdendify", SqlDbType.VarChar).Value = "NormalAccounts"
                    '-----------------insertcommands---------

                    'check i true so i can execute
                    If newCMD1.ExecuteNonQuery = 1 Then

                    Else
                        MsgBox("Error")

                    End If


                End If

                ' MoveNext sits outside both type branches, so the walk advances on every pass
                ' whichever branch ran.
                LedgerVoucherTBLBindingSource.MoveNext()
            Next

            LedgerVoucherTBLBindingSource.MoveFirst()

        End If
        ' Reached only when no command threw. Message boxes from unexpected row counts do not
        ' prevent the commit.
        saveTrans.Commit()
        End Using
        con2.Close()
        ' With exactly one line, the current row after MoveFirst is that line, so its cells decide
        ' whether bill-wise settlement follows. Visual Basic converts the text 1 to a number for
        ' this comparison.
        If LedgerVoucherTBLDataGridView.RowCount = "1" Then
            ' Settlement opens when the credit side's group (cell 10) is Customer or the debit
            ' side's group (cell 19) is Supplier.
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = "Customer" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = "Supplier" Then
                ' The settlement form receives the voucher name and number, both ledgers, the
                ' print mode, the net amount and the narration. It is then shown as a child of the
                ' main form, and this form closes.
                BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                BillWiseSettle02.crledtext.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                BillWiseSettle02.drledtxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                BillWiseSettle02.backvouchername.Text = TittleHead.Text
                BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                BillWiseSettle02.printpermission.Text = PrintModeTextBox.Text
                BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text
                BillWiseSettle02.NarrationTXT.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
                BillWiseSettle02.MdiParent = MdiMainFrm
                BillWiseSettle02.Show()
                ' Code after Close still runs, so this exit is what keeps the print-mode handling
                ' below from also running.
                Me.Close()
                Exit Sub

            End If
            ' Any run-time error from here on jumps to label 1, shows its message and ends the
            ' method.
            On Error GoTo 1
            ' Preview mode shows JournalPrintFrm modally for this voucher and closes this form
            ' once the preview is dismissed. It then falls through the next check to the label.
            If PrintModeTextBox.Text = "Show Print Preview" Then

                JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                JournalPrintFrm.ShowDialog()  '--formname

                Me.Close()

            End If
            ' Save Without Print closes the form, clears the pools, starts MenueFrm's timer and
            ' leaves. With any other print mode text, the form stays open with the save button
            ' still disabled.
            If PrintModeTextBox.Text = "Save Without Print" Then
                Me.Close()

                ' ClearAllPools empties the SqlClient pools for every connection string in the
                ' process, not only this form's.
                SqlConnection.ClearAllPools()          'autosave fresh
                MenueFrm.Timer1.Enabled = True

                Exit Sub
            End If
1:
            ' Err.Number is 0 when the label is reached by falling through, so a message appears
            ' only after a real run-time error has jumped here.
            If Err.Number <> 0 Then MsgBox(Err.Description)
        Else
            ' Any run-time error from here on jumps to label 2, shows its message and ends the
            ' method.
            On Error GoTo 2
            ' Vouchers with more than one line skip bill-wise settlement and go straight to the
            ' same print-mode handling as the single-line path.
            If PrintModeTextBox.Text = "Show Print Preview" Then

                JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
                JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
                JournalPrintFrm.ShowDialog()  '--formname

                Me.Close()

            End If
            ' Same exit as above. If neither print mode matches, the form stays open after a
            ' completed save.
            If PrintModeTextBox.Text = "Save Without Print" Then
                Me.Close()

                SqlConnection.ClearAllPools()          'autosave fresh
                MenueFrm.Timer1.Enabled = True
                Exit Sub
            End If
2:
            ' As at label 1, a message is shown only when a run-time error jumped here, not on
            ' plain fall-through.
            If Err.Number <> 0 Then MsgBox(Err.Description)
        End If

    End Sub
End Class
