' Deletes the voucher shown on the transaction form, and removes single lines from its entry grid.
' Before deleting, it counts rows in the BVSettle table that refer to this voucher, either as the
' master voucher or as the settled one, and opens the settlement display form instead whenever any
' exist. For Cash, Bank and Mixed payments it also refuses vouchers dated inside a locked
' statement period. It then asks for confirmation, writes an audit row to ActivityMonitor2, and
' deletes the voucher's rows from the transaction, ledger, profit-margin and tax-summary tables
' before closing the form. Line removal changes only the bound grid, then renumbers the lines and
' recalculates totals.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every query in this handler uses the same key: VcNoTxt.Text as the voucher number,
    ''' TittleHead.Text as the voucher name and MdiMainFrm.branchlbl.Text as the branch. The two
    ''' large branches after the payment-mode test run the same steps, except that only the first
    ''' one checks the statement lock.
    ''' </summary>
    Private Sub DeleteVoucherCtrlDelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteVoucherCtrlDelToolStripMenuItem.Click
        ' VVCT stays empty when the voucher-setting grid has no current row, so none of the
        ' voucher-type comparisons below can match in that case.
        Dim VVCT As String = ""

        If VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then

            ' Column index 1 of the current voucher-setting row holds the voucher type.
            ' Convert.ToString turns a Nothing or DBNull cell into an empty string rather than
            ' throwing.
            VVCT = Convert.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)

        Else

        End If

        ' Return vouchers, and any voucher opened with Alter checked, are looked up on the master
        ' side of BVSettle (MasterVoucher and MasterVCNo).
        If VVCT = "Sales Return" OrElse VVCT = "Purchase Return" OrElse Alter.Checked = True Then

            ' A State of 0 is ConnectionState.Closed. Any other state is closed first, so the Open
            ' call below does not throw on a connection that is already open.
            If conbv.State = 0 Then
            Else : conbv.Close()
            End If
            conbv.Open()
            cmdbv = conbv.CreateCommand
            cmdbv.CommandType = CommandType.Text
            cmdbv.CommandText = "SELECT COUNT(*) FROM BVSettle WHERE MasterVoucher = @Voucher AND MasterVCNo = @No AND Branch = @Branch"

            cmdbv.Parameters.AddWithValue("@Voucher", TittleHead.Text)
            cmdbv.Parameters.AddWithValue("@No", VcNoTxt.Text)
            cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            ' COUNT(*) always returns exactly one row, so ExecuteScalar gives a number here, which
            ' is 0 when nothing matches.
            Dim count As Integer = Convert.ToInt32(cmdbv.ExecuteScalar())
            conbv.Close()
            cmdbv.Dispose()

            ' A positive count means settlement rows name this voucher as their master. The
            ' settlement display form is then shown instead, and the handler stops before any
            ' delete.
            If count > 0 Then

                ' TopMost is set before Show so the settlement form opens above this one.
                BVsettileDisplayFrm.TopMost = True
                BVsettileDisplayFrm.Show()
                BVsettileDisplayFrm.Timer1.Enabled = True
                Exit Sub

            Else

            End If

        Else
            ' count starts at 0, so when no query runs the test below lets the deletion carry on.
            Dim count As Integer = 0
            If Alter.Checked = True Then

                Me.Cursor = Cursors.WaitCursor

                If conbv.State = 0 Then
                Else : conbv.Close()
                End If
                conbv.Open()
                cmdbv = conbv.CreateCommand
                cmdbv.CommandType = CommandType.Text
                ' This query differs from the first one: it matches the voucher on the settled
                ' side (SettledVCName and SettledVCNo) instead of the master side.
                cmdbv.CommandText = "SELECT COUNT(*) FROM BVSettle WHERE SettledVCName = @Voucher AND SettledVCNo = @No AND Branch = @Branch"

                cmdbv.Parameters.AddWithValue("@Voucher", TittleHead.Text)
                cmdbv.Parameters.AddWithValue("@No", VcNoTxt.Text)
                cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                count = Convert.ToInt32(cmdbv.ExecuteScalar())
                conbv.Close()
                cmdbv.Dispose()

                Me.Cursor = Cursors.Default

            Else
            End If
            If count > 0 Then
                BVsettileDisplayFrm.TopMost = True
                BVsettileDisplayFrm.Show()
                BVsettileDisplayFrm.Timer1.Enabled = True
                Exit Sub
            End If
        End If

        ' Only the exact texts Cash, Bank and Mixed go through the statement-lock test. Any other
        ' text, including an empty box, goes to the Else branch further down, which repeats the
        ' same steps without that test.
        If MSModeOfPaymentComboBox.Text = "Cash" Or MSModeOfPaymentComboBox.Text = "Bank" Or MSModeOfPaymentComboBox.Text = "Mixed" Then
            ' Blocks the voucher when the lock is on and its date is on or before the lock date.
            ' Only the calendar day of each DateTimePicker value is compared, so the time of day
            ' does not count. With the lock value at 18:00 on a given day, vouchers at 10:00 and
            ' at 19:00 that day are both blocked.
            If LedStatementLockStatusTextBox.Text = "Locked" And DatePicMain.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
                ' After this message nothing more runs, and the voucher and its rows stay as they
                ' are.
                MsgBox("Cant delete this voucher, Statement locked on this account.")
            Else

                ' When Alter is checked, the settled-side count is written into Label5.Text, and
                ' the test below reads it from there. When Alter is unchecked, Label5 keeps
                ' whatever text it already had, so a nonzero value left in it from earlier still
                ' blocks the deletion.
                If Alter.Checked = True Then
                    Me.Cursor = Cursors.WaitCursor
                    If conbv.State = ConnectionState.Open Then
                        conbv.Close()
                    End If
                    conbv.Open()
                    cmdbv = conbv.CreateCommand
                    cmdbv.CommandType = CommandType.Text
                    cmdbv.CommandText = "Select COUNT(SettledVCName) FROM BVSettle where SettledVCName = @Voucher and SettledVCNo = @No and Branch = @Branch"
                    cmdbv.Parameters.AddWithValue("@Voucher", TittleHead.Text)
                    cmdbv.Parameters.AddWithValue("@No", VcNoTxt.Text)
                    cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    cmdbv.ExecuteNonQuery()
                    Dim dtrbv As SqlDataReader
                    dtrbv = cmdbv.ExecuteReader
                    ' The COUNT query returns a single row, and its first column is copied to the
                    ' label as text, for example "2".
                    If dtrbv.Read Then
                        Label5.Text = dtrbv.Item(0).ToString
                    Else

                    End If
                    conbv.Close()
                    Me.Cursor = Cursors.Default
                Else
                End If
                ' Val reads the leading number in the label text and gives 0 for empty or
                ' non-numeric text. So "2" opens the settlement form, while "" or "0" lets the
                ' deletion go on.
                If Val(Label5.Text) <> 0 Then
                    BVsettileDisplayFrm.TopMost = True
                    BVsettileDisplayFrm.Show()
                    BVsettileDisplayFrm.Timer1.Enabled = True
                Else
                    ' RowCount is an Integer compared with the string "0", which Visual Basic
                    ' converts for the comparison. With Alter unchecked this message always
                    ' appears, whatever the grid holds, so deletion continues only for an altered
                    ' voucher that has at least one row.
                    If TransactionsTBLDataGridView.RowCount = "0" Or Not (Alter.Checked = True) Then
                        MsgBox("Cant Delete Empty Voucher.")
                    Else

                        Dim answerCtrlDel As Integer
                        ' Only Yes deletes. No and Cancel fall through the Select with no action,
                        ' so the form and its data stay unchanged.
                        answerCtrlDel = MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")

                        Select Case answerCtrlDel

                            Case MsgBoxResult.Yes

                                ' Both pickers are set to the current moment so that their Text
                                ' values, joined as date " - " time, stamp the audit row. The
                                ' format of each part follows that picker's own display settings.
                                MdiMainFrm.MainDate.Value = DateTime.Now
                                MdiMainFrm.MainTime.Value = DateTime.Now

                                If connectionAM.State = ConnectionState.Open Then connectionAM.Close()
                                connectionAM.Open()
                                ' The audit row is written before any delete runs, so the attempt
                                ' is logged even if a later delete fails.
                                Dim cmdam As New SqlCommand("insert into ActivityMonitor2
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

                                ' AMDate holds the voucher's own date from DatePicMain, not
                                ' today's date. The Date type drops the time of day.
                                cmdam.Parameters.Add("@AAMDate", SqlDbType.Date).Value = DatePicMain.Value
                                cmdam.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                                cmdam.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                                cmdam.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                                cmdam.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                                cmdam.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                                ' Uses the voucher type read at the top, which is empty when the
                                ' voucher-setting grid has no current row.
                                cmdam.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VVCT
                                cmdam.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                                cmdam.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text


                                ' The notes record the totals as they are displayed on the form,
                                ' for example " Gross Amt : 1000, Trax Total : 180, Discount Total
                                ' : 0, Rounnd : +0.5, ...". The labels are stored exactly as they
                                ' are spelled in this code.
                                cmdam.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value =
                                    " Gross Amt : " & TotalBillAmt.Text & ", " &
                                    "Trax Total : " & TotalTaxTxt.Text & ", " &
                                    "Discount Total : " & PurBillDiscountTextBox.Text & ", " &
                                    "Rounnd : " & RndSymbol.Text & RoundTxtBox.Text & ", " &
                                    "Net Amount : " & BillAmountNet.Text & ", " &
                                    "Party : " & PartyMain.Text

                                Dim rowsAffectedam As Integer = cmdam.ExecuteNonQuery()
                                ' Any affected-row count other than 1 only shows "Error". The
                                ' deletes below still run.
                                If rowsAffectedam = 1 Then

                                Else
                                    MsgBox("Error")
                                    ' No Update made

                                End If
                                connectionAM.Close()


                                ' Stock transfers first call InventoryLedgerOnDestinationBranch
                                ' and then match TransactionsTBL on MTransactionBranch. All other
                                ' vouchers match on MBranch instead.
                                If VVCT = "Stock Transfer" Then

                                    Call InventoryLedgerOnDestinationBranch()

                                    ' The Using blocks dispose the connection and the command when
                                    ' the block exits, even when an exception is thrown.
                                    Using connection As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                        connection.Open()

                                        Using cmd As New SqlCommand("
        DELETE FROM TransactionsTBL
        WHERE MInvNo = @MInvNo
          AND MTransactionBranch = @Branch
          AND MVoucherName = @VoucherName", connection)

                                            cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text.Trim())
                                            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                            cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                            cmd.ExecuteNonQuery()
                                        End Using
                                    End Using


                                Else

                                    ' Other vouchers use the form-level con and cmd. The
                                    ' connection string is rebuilt from MdiMainFrm.DTConText.Text
                                    ' each time, with Persist Security Info=True appended, which
                                    ' keeps the credentials readable from ConnectionString after
                                    ' the connection opens.
                                    con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                                    If (con.State = ConnectionState.Open) Then
                                        con.Close()
                                    End If
                                    con.Open()
                                    cmd = con.CreateCommand
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "delete FROM TransactionsTBL where MInvNo = @MInvNo and MBranch = @Branch and MVoucherName = @VoucherName"
                                    cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text)
                                    cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                                    cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                                    cmd.ExecuteNonQuery()
                                    con.Close()
                                End If


                                ' From here on, each table is cleared on its own connection with
                                ' no enclosing transaction, so each delete commits as soon as it
                                ' runs. An exception part-way leaves the earlier tables already
                                ' cleared and the form still open.
                                Using connection13 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Using cmd13 As New SqlCommand("
            DELETE FROM TransactionSingleTBL
            WHERE MSInvNo = @InvNo
              AND MSBranch = @Branch
              AND MSVoucherName = @VoucherName", connection13)

                                        ' These parameters are typed VarChar and trimmed. The
                                        ' AddWithValue calls elsewhere infer NVarChar from the
                                        ' String values they receive.
                                        cmd13.Parameters.Add("@InvNo", SqlDbType.VarChar).Value = VcNoTxt.Text.Trim()
                                        cmd13.Parameters.Add("@Branch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text.Trim()
                                        cmd13.Parameters.Add("@VoucherName", SqlDbType.VarChar).Value = TittleHead.Text.Trim()

                                        connection13.Open()
                                        cmd13.ExecuteNonQuery()
                                    End Using
                                End Using


                                ' LedgerMainTBL matches the voucher on LedVoucherNumber, LedBranch
                                ' and LedVoucherName, using the same trimmed key.
                                Using connection5 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Dim deleteQuery As String =
                                        "DELETE FROM LedgerMainTBL WHERE LedVoucherNumber = @VoucherNo AND LedBranch = @Branch AND LedVoucherName = @VoucherName"

                                    Using cmd As New SqlCommand(deleteQuery, connection5)
                                        cmd.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                        cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                        connection5.Open()
                                        cmd.ExecuteNonQuery()
                                    End Using
                                End Using


                                Using connection14 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Dim deleteQuery14 As String =
                                    "DELETE FROM LedgerVoucherTBL WHERE LedSinVoucherNo = @VoucherNo AND LedSinBranch = @Branch AND LedSinVoucherName = @VoucherName"

                                    Using cmd14 As New SqlCommand(deleteQuery14, connection14)
                                        cmd14.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                        cmd14.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                        cmd14.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                        connection14.Open()
                                        cmd14.ExecuteNonQuery()
                                    End Using
                                End Using

                                ' ProfitMarginTBL uses the form-level connectionPMargin, and like
                                ' the non-transfer TransactionsTBL delete, it passes the key text
                                ' untrimmed.
                                connectionPMargin.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                                If (connectionPMargin.State = ConnectionState.Open) Then
                                    connectionPMargin.Close()
                                End If
                                connectionPMargin.Open()
                                cmdPMargin = connectionPMargin.CreateCommand
                                cmdPMargin.CommandType = CommandType.Text
                                cmdPMargin.CommandText = "delete FROM ProfitMarginTBL where PMVcNo = @VcNo and PMBranch = @Branch and PMVcName = @VcName"
                                cmdPMargin.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                                cmdPMargin.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                                cmdPMargin.Parameters.AddWithValue("@VcName", TittleHead.Text)
                                cmdPMargin.ExecuteNonQuery()
                                connectionPMargin.Close()


                                ' TaxSummaryTBL is the last table cleared, and the form closes
                                ' only after this delete completes.
                                Using connection15 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    Dim deleteQuery15 As String = "DELETE FROM TaxSummaryTBL WHERE TSVoucherNo = @VoucherNo AND TSBranch = @Branch AND TSVoucherName = @VoucherName"

                                    Using cmd15 As New SqlCommand(deleteQuery15, connection15)
                                        cmd15.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                        cmd15.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                        cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                        connection15.Open()
                                        cmd15.ExecuteNonQuery()
                                    End Using
                                End Using


                                ' The form closes once all deletes are done. ClearAllPools then
                                ' empties every ADO.NET connection pool, so the next Open anywhere
                                ' in the process creates a fresh physical connection.
                                Me.Close()
                                SqlConnection.ClearAllPools()

                                Exit Sub
                            Case MsgBoxResult.Cancel

                            Case MsgBoxResult.No

                        End Select

                    End If

                End If
            End If
        Else

            ' This branch handles every payment mode other than Cash, Bank and Mixed. It runs the
            ' same settlement count, confirmation, audit and deletes, with no statement-lock
            ' check.
            If Alter.Checked = True Then
                Me.Cursor = Cursors.WaitCursor
                If conbv.State = ConnectionState.Open Then
                    conbv.Close()
                End If
                conbv.Open()
                cmdbv = conbv.CreateCommand
                cmdbv.CommandType = CommandType.Text
                cmdbv.CommandText = "Select COUNT(SettledVCName) FROM BVSettle where SettledVCName = @Voucher and SettledVCNo = @No and Branch = @Branch"
                cmdbv.Parameters.AddWithValue("@Voucher", TittleHead.Text)
                cmdbv.Parameters.AddWithValue("@No", VcNoTxt.Text)
                cmdbv.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmdbv.ExecuteNonQuery()
                Dim dtrbv As SqlDataReader
                dtrbv = cmdbv.ExecuteReader
                If dtrbv.Read Then
                    Label5.Text = dtrbv.Item(0).ToString
                Else

                End If
                conbv.Close()
                Me.Cursor = Cursors.Default
            Else
            End If
            ' As above, a nonzero count in Label5, whether from the query just run or left over
            ' from earlier, opens the settlement form instead of deleting.
            If Val(Label5.Text) <> 0 Then
                BVsettileDisplayFrm.TopMost = True
                BVsettileDisplayFrm.Show()
                BVsettileDisplayFrm.Timer1.Enabled = True
            Else
                ' The same rule applies here: only a voucher with Alter checked and at least one
                ' grid row reaches the confirmation prompt.
                If TransactionsTBLDataGridView.RowCount = "0" Or Not (Alter.Checked = True) Then
                    MsgBox("Cant Delete Empty Voucher.")
                Else

                    Dim answerCtrlDel As Integer
                    answerCtrlDel = MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")

                    Select Case answerCtrlDel

                        Case MsgBoxResult.Yes

                            MdiMainFrm.MainDate.Value = DateTime.Now
                            MdiMainFrm.MainTime.Value = DateTime.Now

                            ' In this branch the audit command is built before connectionAM is
                            ' opened. The connection is opened just before execution, and a
                            ' SqlCommand only needs an open connection at that point.
                            Dim cmdam As New SqlCommand("insert into ActivityMonitor2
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

                            cmdam.Parameters.Add("@AAMDate", SqlDbType.Date).Value = DatePicMain.Value
                            cmdam.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                            cmdam.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                            cmdam.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                            cmdam.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                            cmdam.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                            ' This is the same VVCT read at the start, so it is empty when the
                            ' voucher-setting grid had no current row.
                            cmdam.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VVCT
                            cmdam.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                            cmdam.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text


                            cmdam.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value =
                                " Gross Amt : " & TotalBillAmt.Text & ", " &
                                "Trax Total : " & TotalTaxTxt.Text & ", " &
                                "Discount Total : " & PurBillDiscountTextBox.Text & ", " &
                                "Rounnd : " & RndSymbol.Text & RoundTxtBox.Text & ", " &
                                "Net Amount : " & BillAmountNet.Text & ", " &
                                "Party : " & PartyMain.Text

                            If connectionAM.State = ConnectionState.Open Then
                                connectionAM.Close()
                            End If
                            connectionAM.Open()
                            Dim rowsAffectedam As Integer = cmdam.ExecuteNonQuery()
                            If rowsAffectedam = 1 Then

                            Else
                                MsgBox("Error")
                                ' No Update made

                            End If
                            connectionAM.Close()

                            ' The same split applies: stock transfers call
                            ' InventoryLedgerOnDestinationBranch and match on MTransactionBranch,
                            ' while all others match on MBranch.
                            If VVCT = "Stock Transfer" Then

                                Call InventoryLedgerOnDestinationBranch()

                                Using connection As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                    connection.Open()

                                    Using cmd As New SqlCommand("
        DELETE FROM TransactionsTBL
        WHERE MInvNo = @MInvNo
          AND MTransactionBranch = @Branch
          AND MVoucherName = @VoucherName", connection)

                                        cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text.Trim())
                                        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                        cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                        cmd.ExecuteNonQuery()
                                    End Using
                                End Using

                            Else

                                con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                                If (con.State = ConnectionState.Open) Then
                                    con.Close()
                                End If
                                con.Open()
                                cmd = con.CreateCommand
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "delete FROM TransactionsTBL where MInvNo = @MInvNo and MBranch = @Branch and MVoucherName = @VoucherName"
                                cmd.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text)
                                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                                cmd.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                                cmd.ExecuteNonQuery()
                                con.Close()
                            End If

                            ' This is the same independent, non-transactional sequence of deletes
                            ' as in the lock-checked branch, one connection per table.
                            Using connection16 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                Using cmd16 As New SqlCommand("
            DELETE FROM TransactionSingleTBL
            WHERE MSInvNo = @InvNo
              AND MSBranch = @Branch
              AND MSVoucherName = @VoucherName", connection16)

                                    cmd16.Parameters.Add("@InvNo", SqlDbType.VarChar).Value = VcNoTxt.Text.Trim()
                                    cmd16.Parameters.Add("@Branch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text.Trim()
                                    cmd16.Parameters.Add("@VoucherName", SqlDbType.VarChar).Value = TittleHead.Text.Trim()

                                    connection16.Open()
                                    cmd16.ExecuteNonQuery()
                                End Using
                            End Using


                            Using connection17 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                Dim deleteQuery17 As String =
                                    "DELETE FROM LedgerMainTBL WHERE LedVoucherNumber = @VoucherNo AND LedBranch = @Branch AND LedVoucherName = @VoucherName"

                                Using cmd17 As New SqlCommand(deleteQuery17, connection17)
                                    cmd17.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                    cmd17.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                    cmd17.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                    connection17.Open()
                                    cmd17.ExecuteNonQuery()
                                End Using
                            End Using


                            Using connection18 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                Dim deleteQuery18 As String =
                                    "DELETE FROM LedgerVoucherTBL WHERE LedSinVoucherNo = @VoucherNo AND LedSinBranch = @Branch AND LedSinVoucherName = @VoucherName"

                                Using cmd18 As New SqlCommand(deleteQuery18, connection18)
                                    cmd18.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                    cmd18.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                    cmd18.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                    connection18.Open()
                                    cmd18.ExecuteNonQuery()
                                End Using
                            End Using

                            ' As in the other branch, the profit-margin delete uses the shared
                            ' form-level connection and untrimmed key text.
                            connectionPMargin.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                            If (connectionPMargin.State = ConnectionState.Open) Then
                                connectionPMargin.Close()
                            End If
                            connectionPMargin.Open()
                            cmdPMargin = connectionPMargin.CreateCommand
                            cmdPMargin.CommandType = CommandType.Text
                            cmdPMargin.CommandText = "delete FROM ProfitMarginTBL where PMVcNo = @VcNo and PMBranch = @Branch and PMVcName = @VcName"
                            cmdPMargin.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                            cmdPMargin.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                            cmdPMargin.Parameters.AddWithValue("@VcName", TittleHead.Text)
                            cmdPMargin.ExecuteNonQuery()
                            connectionPMargin.Close()


                            Using connection19 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                Dim deleteQuery19 As String = "DELETE FROM TaxSummaryTBL WHERE TSVoucherNo = @VoucherNo AND TSBranch = @Branch AND TSVoucherName = @VoucherName"

                                Using cmd19 As New SqlCommand(deleteQuery19, connection19)
                                    cmd19.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text.Trim())
                                    cmd19.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text.Trim())
                                    cmd19.Parameters.AddWithValue("@VoucherName", TittleHead.Text.Trim())

                                    connection19.Open()
                                    cmd19.ExecuteNonQuery()
                                End Using
                            End Using


                            ' The form is closed and the pools are cleared only after every delete
                            ' has succeeded, because an exception earlier leaves the form open.
                            Me.Close()
                            SqlConnection.ClearAllPools()

                            Exit Sub
                        Case MsgBoxResult.Cancel

                        Case MsgBoxResult.No

                    End Select

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected line from the voucher being edited. Nothing is written to the database
    ''' here, so the change holds only in the grid until the voucher is saved.
    ''' </summary>
    Private Sub RemoveSelectedLineAltDelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveSelectedLineAltDelToolStripMenuItem.Click
        ' When ImportedFetchTXT reads "IMPORTED", the grid holds lines brought in from another
        ' transaction. No line can then be removed until the voucher has been saved.
        If ImportedFetchTXT.Text = "IMPORTED" Then
            MsgBox("PLEASE SAVE...... Could not able to remove imported from other transaction items without saving.")
        Else
            ' An empty grid has no current item to remove, so the handler stops here with a
            ' message.
            If TransactionsTBLDataGridView.RowCount = "0" Then
                MsgBox("Cant Rermove without entries.")
            Else
                ' RemoveCurrent deletes the item at the binding source's current position, which
                ' the grid's selected row follows.
                TransactionsTBLBindingSource.RemoveCurrent()
                Dim I5 As Integer = 0
                For I5 = 0 To TransactionsTBLDataGridView.RowCount - 1
                    TransactionsTBLDataGridView.Rows(I5).Cells(14).Value = I5 + 1
                Next
                ' CalculateTotals runs after the row is removed and the lines are renumbered, so
                ' it sees the shortened grid.
                Call CalculateTotals()
            End If
        End If
    End Sub

End Class
