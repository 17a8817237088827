' Shows, prints, steps through and deletes journal vouchers, each picked by number (VcNoTxt),
' voucher name (TittleHead) and branch, and maps keys to these actions. LoadBtn_Click reads the
' voucher's lines into DataGridView1 as a staging copy, empties the bound LedgerVoucherTBL grid,
' copies the lines in and recomputes BillAmountNet and the settled total in Label1. It also sets
' Alter.Checked, which marks a voucher that already exists. Delete, bill-wise settlement and the
' print-time number update act only while Alter is checked. DeleteInv_Click reads Label1 as
' LoadBtn_Click last left it, so a voucher must be loaded before it can be deleted.
Imports System.Data.SqlClient

Partial Public Class Journalfrm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every activation. It stretches RectangleShape2 to the form's current size and
    ''' applies the decimal format held by the main window to column 13, the line amount that every
    ''' total below adds up.
    ''' </summary>
    Private Sub Journalfrm3_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        Dim ss As String
        ss = MdiMainFrm.ComDesimalPlsTextBox.Text
        LedgerVoucherTBLDataGridView.Columns(13).DefaultCellStyle.Format = ss


    End Sub
    ''' <summary>
    ''' Only Yes acts. Before closing, it passes the voucher name to MenueFrm.VouvhrTemp.
    ''' SqlConnection.ClearAllPools empties every connection pool in the process, not only this
    ''' form's.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim q As Integer
        q = MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.ApplicationModal, "Message")

        Select Case q
            Case vbYes
                MenueFrm.VouvhrTemp.Text = TittleHead.Text
                Me.Close()
                SqlConnection.ClearAllPools()
            Case vbCancel
            Case vbNo
        End Select
    End Sub
    Private Sub Journalfrm3_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter acts as Tab everywhere except in AmountTxt. There the second test runs
        ' AddBtn_Click instead, and e.Handled stays False for that path.
        If e.KeyCode = Keys.Enter And Not AmountTxt.Focused Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If AmountTxt.Focused = True And e.KeyCode = Keys.Enter Then

            AddBtn_Click(sender, e)

        End If

        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If

        ' F6 saves only while SaveBtn2 is enabled. LoadBtn_Click disables it for a user blocked on
        ' an existing voucher, and LoadErr disables it after a failed load.
        If SaveBtn2.Enabled = True Then

            If e.KeyCode = Keys.F6 Then
                SaveBtn2_Click(sender, e)
            End If

        End If
        ' Ctrl+Delete goes through the same settlement and emptiness checks as the delete button.
        If e.Control = True Then
            If e.KeyCode = Keys.Delete Then

                DeleteInv_Click(sender, e)
            End If
        End If
        ' Alt+Delete and F11 both run Button9_Click, which prints the voucher, only while Button9 is
        ' enabled, as F6 with SaveBtn2.
        If e.Alt = True And Button9.Enabled = True Then
            If e.KeyCode = Keys.Delete Then
                Button9_Click(sender, e)
            End If
        End If
        ' F5 closes the form through RefreshBtn_Click instead of reloading it in place.
        If e.KeyCode = Keys.F5 Then

            RefreshBtn_Click(sender, e)
        End If
        'For Print Short Key
        If e.KeyCode = Keys.F11 And Button9.Enabled = True Then

            Button9_Click(sender, e)
        End If
    End Sub

    Private Sub MenuBtn_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If

    End Sub
    Private Sub NewHeadBtn_Click(sender As Object, e As EventArgs) Handles NewHeadBtn.Click
        MdiMainFrm.VCTemp.Text = "Ledgers"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        FormStrip.Visible = False
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        JournalOptionsFrm.MdiParent = MdiMainFrm
        JournalOptionsFrm.Show()
        FormStrip.Visible = False
    End Sub
    ''' <summary>
    ''' The form itself does not reload. The only follow-up is enabling MenueFrm.Timer1 after the
    ''' form has closed.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click

        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        '(PRINT VOUCHER)

        If Alter.Checked = True Then
            con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con15.State = ConnectionState.Open Then
                con15.Close()
            End If
            con15.Open()

            ' CreateCommand returns a fresh command on each call, so parameters from an earlier
            ' print do not pile up on cmd15.
            cmd15 = con15.CreateCommand
            cmd15.CommandType = CommandType.Text
            cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text)
            cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd15.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)

            cmd15.ExecuteNonQuery()
            con15.Close()
        End If

        JournalPrintFrm.VcNameTxt.Text = TittleHead.Text
        JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text
        TempVcno.Text = ""
        ' ShowDialog blocks until the print form closes. Only then does this form close, so every
        ' print ends the voucher session.
        JournalPrintFrm.ShowDialog()
        Me.Close()
        FormStrip.Visible = False
    End Sub
    Private Sub DeleteInv_Click(sender As Object, e As EventArgs) Handles DeleteInv.Click

        ' This check covers settlements in which this voucher is the settled voucher. The check
        ' against Label1 further down covers settlements in which it is the master.
        If Alter.Checked = True Then
            'Check bill wise Settle before delete
            con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If con6.State = ConnectionState.Open Then
                con6.Close()
            End If
            con6.Open()
            cmd6 = con6.CreateCommand
            cmd6.CommandType = CommandType.Text
            cmd6.CommandText = "SELECT * FROM BVSettle where SettledVCName = @SettledVCName and SettledVCNo = @SettledVCNo and Branch = @Branch"
            cmd6.Parameters.AddWithValue("@SettledVCName", TittleHead.Text)
            cmd6.Parameters.AddWithValue("@SettledVCNo", VcNoTxt.Text)
            cmd6.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd6.ExecuteNonQuery()
            Dim DT15 As New DataTable
            Dim DA15 As New SqlDataAdapter(cmd6)
            DA15.Fill(DT15)

            DataGridView2.DataSource = DT15
            con6.Close()

            'Total Amount__________________________________________________
            Dim aa12 As String
            ' The running total is a String, so Visual Basic's late-bound + converts it before
            ' adding each cell. With numeric cells this is a numeric sum: "0" + 150.5 gives 150.5,
            ' stored back as "150.5".
            aa12 = 0
            Dim aa13 As String
            Dim i12 As Integer

            For i12 = 0 To DataGridView2.RowCount - 1
                aa12 = aa12 + DataGridView2.Rows(i12).Cells(5).Value

            Next
            Label9.Text = aa12
            ' The configured format is wrapped as a composite format, for example N2 becomes
            ' "{0:N2}". With that format, 1234.5 renders as "1,234.50" and then "1234.50".
            ' Stripping the commas matters because Val stops at a comma, so Val("1,234.50") would
            ' read 1.
            aa13 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

            Label9.Text = String.Format(aa13, CDbl(Label9.Text))
            Label9.Text = Label9.Text.Replace(",", String.Empty)

        End If


        ' Any nonzero settled total blocks the delete and shows the settlement panel. When Alter
        ' is unchecked, Label9 is not recalculated and keeps whatever text it had before.
        If Val(Label9.Text) Then

            MsgBox("This is BillWise Settled Voucher. Please Remove All Settlements Before Delete.")
            BillAsignedPNL.Visible = True
            Exit Sub
        End If

        ' Refuses both an empty grid and a voucher not loaded in alter mode, so a new, unsaved
        ' voucher can never reach the deletes.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Or Alter.Checked = False Then

            MsgBox("Cant Delete Empty Voucher.", MsgBoxStyle.OkOnly)

            Exit Sub
        End If

        'CHECKSETTLELINK
        If Val(Label1.Text) Then

            MsgBox("Please Remove All Settlement From This Voucher Before Delete.")

            Exit Sub
        End If

        Dim q As Integer
        q = MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.ApplicationModal, "Message")

        Select Case q
            Case vbYes

                'ActivityMonitor
                MdiMainFrm.MainDate.Value = Date.Now
                MdiMainFrm.MainTime.Value = Date.Now
                Dim cmdAM As New SqlCommand("insert into ActivityMonitor2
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


                ' AMDate records the voucher's own date, not the day of deletion. The moment of
                ' deletion goes into AMDateTime.
                cmdAM.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
                cmdAM.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text & " - " & MdiMainFrm.MainTime.Text
                cmdAM.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                cmdAM.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                cmdAM.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                cmdAM.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                ' Needs a current row in VoucherSettingTBLDataGridView. The logged voucher type
                ' comes from that row's second cell.
                cmdAM.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                cmdAM.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                cmdAM.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
                cmdAM.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Total Amount : " & BillAmountNet.Text
                If connectionAM.State = ConnectionState.Open Then
                    connectionAM.Close()
                End If
                connectionAM.Open()

                'INSERT COMMANDS _________________________________________
                Dim reg As Integer
                reg = cmdAM.ExecuteNonQuery

                ' Exactly one inserted row counts as success. Any other count shows "Error", and
                ' the deletes below still run.
                If reg = 1 Then

                Else
                    MsgBox("Error")
                End If

                connectionAM.Close()

                ' The lines are deleted first, then the header. Each statement runs on its own
                ' connection with no transaction. An exception after the log insert therefore
                ' leaves the log row, and one after the lines delete leaves the header row in
                ' LedgerMainTBL.
                con2.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
                cmd2.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd2.Parameters.AddWithValue("@VcName", TittleHead.Text)

                cmd2.ExecuteNonQuery()
                con2.Close()

                'Main Table

                con3.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
                cmd3.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd3.Parameters.AddWithValue("@VcName", TittleHead.Text)

                cmd3.ExecuteNonQuery()
                con3.Close()
                ' The form closes only after both deletes, so the emptied voucher is never left on
                ' screen in alter mode.
                Me.Close()
                SqlConnection.ClearAllPools()

            Case vbCancel
            Case vbNo
        End Select
    End Sub
    Private Sub RemoveSelectedBtn_Click(sender As Object, e As EventArgs) Handles RemoveSelectedBtn.Click

        If LedgerVoucherTBLDataGridView.RowCount = "0" Then

            MsgBox("Cant Rermove without entries.", MsgBoxStyle.OkOnly)

        Else

            ' Removes the line at the binding source's current position, which is the row selected
            ' in the grid. The database is not touched here.
            LedgerVoucherTBLBindingSource.RemoveCurrent()
            Dim i As Integer
            i = 0
            ' Renumbers column 7 from 1 so the sequence has no gap. Removing the 2nd of 3 lines
            ' leaves numbers 1, 2 instead of 1, 3.
            For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                LedgerVoucherTBLDataGridView.Rows(i).Cells(7).Value = i + 1
            Next

            'Total Amount__________________________________________________
            Dim aa12 As String
            aa12 = 0
            Dim aa13 As String
            Dim i12 As Integer

            ' Same total as in LoadBtn_Click, so BillAmountNet keeps matching the remaining lines.
            For i12 = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                aa12 = aa12 + LedgerVoucherTBLDataGridView.Rows(i12).Cells(13).Value

            Next
            BillAmountNet.Text = aa12
            aa13 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

            BillAmountNet.Text = String.Format(aa13, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
        End If
        FormStrip.Visible = False
    End Sub
    Private Sub AttachDocBtn_Click(sender As Object, e As EventArgs) Handles AttachDocBtn.Click
        AttachDocFrm.MdiParent = MdiMainFrm
        AttachDocFrm.HeadTxt.Text = "Transactions"
        AttachDocFrm.DocNameTxt.Text = TittleHead.Text
        AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text
        AttachDocFrm.Show()
        FormStrip.Visible = False
    End Sub

    Private Sub BllSettleBtn_Click(sender As Object, e As EventArgs) Handles BllSettleBtn.Click

        ' Bill-wise settlement needs a voucher in alter mode with exactly one line. That line must
        ' have "Customer" in column 10 or "Supplier" in column 16. A single line matching neither
        ' does nothing except hide the strip.
        If Alter.Checked = True Then

            If LedgerVoucherTBLDataGridView.RowCount = "1" Then
                If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = "Customer" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = "Supplier" Then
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
                    ' This form closes once the values are handed over, so the voucher has to be
                    ' loaded again to return to it.
                    Me.Close()


                End If

            Else

                MsgBox("Billwise settlement accept single line entry only.", MsgBoxStyle.OkOnly)

            End If
        Else
            MsgBox("Please save the voucher")
        End If

        FormStrip.Visible = False
    End Sub
    Private Sub MoveBackBtn_Click(sender As Object, e As EventArgs) Handles MoveBackBtn.Click
        ' Val reads the leading digits, so "12" becomes 11 and an empty box becomes -1; there is
        ' no lower bound. Alter is cleared and the load is left to loadclicktimer rather than
        ' called directly.
        VcNoTxt.Text = Val(VcNoTxt.Text) - 1
        Alter.Checked = False
        loadclicktimer.Enabled = True
    End Sub
    Private Sub MoveForwordBtn_Click(sender As Object, e As EventArgs) Handles MoveForwordBtn.Click

        ' Same as MoveBackBtn_Click but one number up, with no upper bound.
        VcNoTxt.Text = Val(VcNoTxt.Text) + 1
        Alter.Checked = False

        loadclicktimer.Enabled = True
    End Sub
    Private Sub LoadBtn_Click(sender As Object, e As EventArgs) Handles LoadBtn.Click
        Me.Cursor = Cursors.WaitCursor
        Alter.Checked = False
        'Main Table
        ' A failed query stops the load and disables saving, so the previous voucher's lines are
        ' not taken over under this number.
        On Error GoTo LoadErr
        ' Despite the comment above, this reads the line table. The rows for this number, branch
        ' and voucher name land in DataGridView1, which serves only as a staging copy for the
        ' bound grid.
        con1.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con1.State = ConnectionState.Open Then
            con1.Close()
        End If
        con1.Open()
        cmd1 = con1.CreateCommand
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = "SELECT * FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
        cmd1.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
        cmd1.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd1.Parameters.AddWithValue("@VcName", TittleHead.Text)

        cmd1.ExecuteNonQuery()
        Dim DT1 As New DataTable
        Dim DA1 As New SqlDataAdapter(cmd1)
        DA1.Fill(DT1)

        DataGridView1.DataSource = DT1
        con1.Close()

L0:
        ' From here on, each stage sets its own On Error target. A failure inside a stage skips
        ' the rest of that stage and carries on with the next one, instead of aborting the load.
        On Error GoTo L1
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
        Else
            ' One pass per existing row, each removing the current row, so RowCount passes empty
            ' the bound list before the new lines are copied in.
            Dim BV As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
            LedgerVoucherTBLBindingSource.MoveFirst()
            Dim r1 As Integer = 1
            While r1 < Val(BV)
                LedgerVoucherTBLBindingSource.RemoveCurrent()
                LedgerVoucherTBLBindingSource.MoveNext()
                r1 = r1 + 1
            End While
        End If
L1:
        On Error GoTo L2
        Dim i As Integer
        i = 0
        ' AddNew appends to the just-emptied list, so the new row sits at index i. Its 20 cells
        ' are copied by position, which requires columns 0 to 19 of both grids to be in the same
        ' order.
        For i = 0 To DataGridView1.RowCount - 1
            LedgerVoucherTBLBindingSource.AddNew()

            LedgerVoucherTBLDataGridView.Rows(i).Cells(0).Value = DataGridView1.Rows(i).Cells(0).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(1).Value = DataGridView1.Rows(i).Cells(1).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(2).Value = DataGridView1.Rows(i).Cells(2).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(3).Value = DataGridView1.Rows(i).Cells(3).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(4).Value = DataGridView1.Rows(i).Cells(4).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(5).Value = DataGridView1.Rows(i).Cells(5).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(6).Value = DataGridView1.Rows(i).Cells(6).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(7).Value = DataGridView1.Rows(i).Cells(7).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(8).Value = DataGridView1.Rows(i).Cells(8).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(9).Value = DataGridView1.Rows(i).Cells(9).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(10).Value = DataGridView1.Rows(i).Cells(10).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(11).Value = DataGridView1.Rows(i).Cells(11).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(12).Value = DataGridView1.Rows(i).Cells(12).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value = DataGridView1.Rows(i).Cells(13).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(14).Value
            ''DiscAmountPerLine
            LedgerVoucherTBLDataGridView.Rows(i).Cells(15).Value = DataGridView1.Rows(i).Cells(15).Value

            LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value = DataGridView1.Rows(i).Cells(16).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(17).Value = DataGridView1.Rows(i).Cells(17).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(18).Value = DataGridView1.Rows(i).Cells(18).Value
            LedgerVoucherTBLDataGridView.Rows(i).Cells(19).Value = DataGridView1.Rows(i).Cells(19).Value

        Next
L2:
        On Error GoTo L3
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
        Else
            ' The header fields come from the current line: column 5 gives the voucher date, 6 the
            ' posting date, 18 the cheque number and 19 ComboBox2.
            VCDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
            PostingDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
            ComboBox2.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
            Dim xcv As String
            xcv = DataGridView1.CurrentRow.Cells(4).Value

        End If

L3:

        ' Any returned line marks the voucher as existing. That enables delete, bill-wise
        ' settlement, the LastVcNoB update on print and the permission block below.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            Alter.Checked = False
        Else
            Alter.Checked = True
        End If

        'Total Amount__________________________________________________
        Dim aa12 As String
        aa12 = 0
        Dim aa13 As String
        Dim i12 As Integer

        For i12 = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            aa12 = aa12 + LedgerVoucherTBLDataGridView.Rows(i12).Cells(13).Value

        Next
        BillAmountNet.Text = aa12
        aa13 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        BillAmountNet.Text = String.Format(aa13, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

        'Check bill wise Settle before delete
        On Error GoTo LoadErr
        ' Switching back to LoadErr makes a failed settlement query count as a failed load, which
        ' disables both save and delete.
        con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con6.State = ConnectionState.Open Then
            con6.Close()
        End If
        con6.Open()
        cmd6 = con6.CreateCommand
        cmd6.CommandType = CommandType.Text
        ' Matches this voucher as MasterVoucher, unlike DeleteInv_Click, which matches it as
        ' SettledVCName. The result feeds Label1, which blocks deletion.
        cmd6.CommandText = "SELECT * FROM BVSettle where MasterVoucher = @MasterVoucher and MasterVCNo = @MasterVCNo and Branch = @Branch"
        cmd6.Parameters.AddWithValue("@MasterVoucher", TittleHead.Text)
        cmd6.Parameters.AddWithValue("@MasterVCNo", VcNoTxt.Text)
        cmd6.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd6.ExecuteNonQuery()
        Dim DT15 As New DataTable
        Dim DA15 As New SqlDataAdapter(cmd6)
        DA15.Fill(DT15)

        BVSettleDataGridView.DataSource = DT15
        con6.Close()

L4:
        'Total Amount__________________________________________________
        Dim aa14 As String
        aa14 = 0
        Dim aa15 As String
        Dim i13 As Integer

        ' Sums column 5 of the settlements into Label1, with commas stripped so that Val in
        ' DeleteInv_Click reads the full amount.
        For i13 = 0 To BVSettleDataGridView.RowCount - 1
            aa14 = aa14 + BVSettleDataGridView.Rows(i13).Cells(5).Value

        Next
        Label1.Text = aa14
        aa15 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        Label1.Text = String.Format(aa15, CDbl(Label1.Text))
        Label1.Text = Label1.Text.Replace(",", String.Empty)

        'User Permissions
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"
        ' The block applies only to existing vouchers, so a blocked user can still save a new one.
        ' If the filter matches no permission row, CurrentRow is Nothing and the error is sent to
        ' LoadErr.
        If UsrPrmissDataGridView.CurrentRow.Cells(4).Value = "Block" And Alter.Checked = True Then
            SaveBtn2.Enabled = False
        Else
            SaveBtn2.Enabled = True
        End If

        ' The activity controls appear only for a voucher that already exists.
        If Alter.Checked = True Then

            VCActivity.Visible = True
            LinkLabel4.Visible = True

        Else
            VCActivity.Visible = False
            LinkLabel4.Visible = False

        End If
        Me.Cursor = Cursors.Default
        ' Keeps the success path from falling through into LoadErr.
        Exit Sub
LoadErr:
        ' The timers that call this load are stopped first, so the message does not repeat. The
        ' voucher counts as not loaded, so neither save nor delete acts on it.
        loadclicktimer.Enabled = False
        Timer1.Enabled = False
        Alter.Checked = False
        SaveBtn2.Enabled = False
        Me.Cursor = Cursors.Default
        MsgBox("Voucher could not be loaded: " + Err.Description)
    End Sub
    Private Sub VCDate_ValueChanged(sender As Object, e As EventArgs) Handles VCDate.ValueChanged

    End Sub
    Private Sub VCDate_LostFocus(sender As Object, e As EventArgs) Handles VCDate.LostFocus
        ' Leaving the voucher date copies it to the posting date, overwriting any posting date
        ' entered before.
        PostingDate.Text = VCDate.Text
    End Sub
    Private Sub Journalfrm3_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Runs on every close path, including after printing, deleting and bill-wise settlement,
        ' so TempVcno is always emptied and pooled connections are dropped.
        TempVcno.Text = ""
        SqlConnection.ClearAllPools()
    End Sub

End Class
