' Loads, deletes and browses receipt and payment vouchers on a party form. It also filters the
' ledger lists the user picks accounts from. Every database step identifies a voucher by three
' values: the number in VcNoTxt, the title in TittleHead and the branch in MdiMainFrm.branchlbl.
' LoadBtn_Click reads the voucher's lines and settlements into the bound grids and fills the
' header fields from them. It sets Alter only when lines were found, and DeleteInv_Click checks
' Alter before it will delete. The back and forward buttons change the number and clear Alter,
' then leave the reload to loadclktimer.
Imports System.Data.SqlClient
Imports Microsoft
Imports Microsoft.Reporting.WinForms
Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents Accounts As System.Windows.Forms.ComboBox
    Friend WithEvents CellNoTxt As System.Windows.Forms.Label
    Friend WithEvents ReferTxt As System.Windows.Forms.TextBox
    Friend WithEvents ChqDtTXT As System.Windows.Forms.TextBox
    Friend WithEvents AcTxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Together with the lock date below, this holds the account's statement lock, which
    ''' DeleteInv_Click compares with PostingDate before it allows a delete.
    ''' </summary>
    Friend WithEvents LedStatementLockStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedStatementLockDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The navigation buttons enable this timer after changing VcNoTxt, so the reload happens on
    ''' its tick rather than inside the click handler.
    ''' </summary>
    Friend WithEvents loadclktimer As System.Windows.Forms.Timer
    Friend WithEvents VCActivity As Button
    ''' <summary>
    ''' Holds the formatted sum of column 4 of the settlement grid, which LoadBtn_Click fills.
    ''' </summary>
    Friend WithEvents SettledTot As TextBox

    ''' <summary>
    ''' Deletes the loaded voucher in a fixed order: an ActivityMonitor2 log row first, then the
    ''' LedgerVoucherTBL lines, then the LedgerMainTBL rows, then the form closes. Each statement
    ''' opens and closes its own connection.
    ''' </summary>
    Private Sub DeleteInv_Click(sender As Object, e As EventArgs) Handles DeleteInv.Click

        ' A voucher whose posting date is on or before the statement lock date of a locked account
        ' cannot be deleted; for example, posting 10th against a lock on 15th is refused.
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value <= LedStatementLockDateDateTimePicker.Value Then
            MsgForm.MsgLabel.Text = "Cant delete this voucher, Statement locked on this account."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Alter is set only by LoadBtn_Click when stored lines were found, so a voucher that was
        ' typed but never loaded cannot be deleted.
        If LedgerVoucherTBLDataGridView.RowCount = 0 Or Alter.Checked = False Then
            MsgForm.MsgLabel.Text = "Cant Delete Empty Voucher."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Settlements loaded into BVSettleDataGridView block deletion, so they must be removed
        ' first.
        If BVSettleDataGridView.RowCount = 0 Then
            TopMost = False
            ' No and Cancel do nothing here, and control falls through to restoring TopMost below.
            Dim result = MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
            Select Case result
                Case MsgBoxResult.No

                Case MsgBoxResult.Cancel

                Case MsgBoxResult.Yes

                    Dim Conns As SqlConnection
                    Conns = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")

                    ' Refreshes the main form's date and time pickers so the log's date-time text
                    ' records this moment.
                    MdiMainFrm.MainDate.Value = DateTime.Now
                    MdiMainFrm.MainTime.Value = DateTime.Now

                    Dim cmds As SqlCommand
                    cmds = New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", Conns)

                    cmds.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
                    ' Stores the date and time as one text value, the two picker texts joined by "
                    ' - ".
                    cmds.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                    cmds.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                    cmds.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    cmds.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                    cmds.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    ' The voucher type comes from column 1 of the current row of the voucher
                    ' setting grid.
                    cmds.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    cmds.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                    cmds.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
                    cmds.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Net Amount : " + BillAmountNet.Text

                    If Conns.State = ConnectionState.Open Then Conns.Close()
                    Conns.Open()

                    Dim z As Integer
                    z = cmds.ExecuteNonQuery
                    ' One affected row means the log insert succeeded; otherwise a generic error
                    ' box appears, but the deletes below still run.
                    If (z = 1) Then

                    Else
                        MsgBox("Error", MsgBoxStyle.OkOnly)
                    End If

                    Conns.Close()

                    con2.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con2.State = ConnectionState.Open Then
                        con2.Close()
                    End If

                    con2.Open()
                    cmd2 = con2.CreateCommand()
                    cmd2.CommandType = CommandType.Text
                    ' Removes every detail line that matches number, branch and title, the same
                    ' key LoadBtn_Click uses to read them.
                    cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
                    cmd2.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                    cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    cmd2.Parameters.AddWithValue("@VcName", TittleHead.Text)
                    cmd2.ExecuteNonQuery()
                    con2.Close()

                    con3.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con3.State = ConnectionState.Open Then
                        con3.Close()
                    End If

                    con3.Open()
                    cmd3 = con3.CreateCommand()
                    cmd3.CommandType = CommandType.Text
                    ' LedgerMainTBL uses different column names for the same three-part key.
                    cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
                    cmd3.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
                    cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    cmd3.Parameters.AddWithValue("@VcName", TittleHead.Text)
                    cmd3.ExecuteNonQuery()
                    con3.Close()

                    ' Commits pending binding edits and pushes any remaining dataset changes to
                    ' LedgerMainTBL and BVSettle after the direct deletes.
                    Me.Validate()
                    Me.LedgerMainTBLBindingSource.EndEdit()
                    Me.LedgerMainTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                    Me.Validate()
                    Me.BVSettleBindingSource.EndEdit()
                    Me.BVSettleTableAdapter.Update(Me.DordaFenDBDataSet)

                    Me.Close()
                    ' Clears the connection pools after the form closes, so later connections are
                    ' opened fresh.
                    System.Data.SqlClient.SqlConnection.ClearAllPools()

            End Select
        Else
            MsgForm.MsgLabel.Text = "Please delete settlement before delete"
            MsgForm.Show()
            MsgForm.TopMost = True
        End If

        ' Reached after the confirmation box, whatever the answer, and after the settlement
        ' warning; it puts the form back on top once MsgBox had lowered it.
        TopMost = True
        Activate()
    End Sub

    ''' <summary>
    ''' Passes the voucher title and number to the attachment form so that attachments are filed
    ''' under this voucher. It also hides this form's strip.
    ''' </summary>
    Private Sub AttachDocBtn_Click(sender As Object, e As EventArgs) Handles AttachDocBtn.Click

        AttachDocFrm.TopMost = True
        AttachDocFrm.HeadTxt.Text = "Transactions"
        AttachDocFrm.DocNameTxt.Text = TittleHead.Text
        AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text
        AttachDocFrm.Show()
        FormStrip.Visible = False
    End Sub

    Private Sub MoveBackBtn_Click(sender As Object, e As EventArgs) Handles MoveBackBtn.Click
        ' Val reads the leading number of the text, so "12" becomes 11 and an empty box becomes
        ' -1.
        VcNoTxt.Text = Val(VcNoTxt.Text) - 1
        Alter.Checked = False
        loadclktimer.Enabled = True
    End Sub

    Private Sub MoveForwordBtn_Click(sender As Object, e As EventArgs) Handles MoveForwordBtn.Click
        VcNoTxt.Text = Val(VcNoTxt.Text) + 1
        Alter.Checked = False
        loadclktimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Rebuilds the form from the database for the current number, title and branch. Settlements
    ''' are read into BVSettle first. Raw lines go into DataGridView1, are copied into the bound
    ''' line grid, and then fill the header fields, totals, permissions and ledger filters. Each
    ''' labelled stage sets On Error to the next label, so a failure skips only the rest of that
    ''' stage.
    ''' </summary>
    Private Sub LoadBtn_Click(sender As Object, e As EventArgs) Handles LoadBtn.Click

        Dim dv1 As String

        Cursor = Cursors.WaitCursor

        Alter.Checked = False

        BVSettleTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' The settlement rows loaded here are what DeleteInv_Click checks and what SettledTot
        ' totals further down.
        Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, TittleHead.Text, VcNoTxt.Text, MdiMainFrm.branchlbl.Text)
        ' Any error in the fetch skips to L0 and leaves DataGridView1 empty.
        On Error GoTo L0
        ' Clears the previous result first, so if the query fails the copy loop finds no rows.
        DataGridView1.DataSource = Nothing

        con1.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con1.State = ConnectionState.Open Then
            con1.Close()
        End If

        con1.Open()
        cmd1 = con1.CreateCommand()
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = "SELECT * FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
        cmd1.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
        cmd1.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd1.Parameters.AddWithValue("@VcName", TittleHead.Text)
        cmd1.ExecuteNonQuery()

        Dim Tb1 As DataTable
        Tb1 = New DataTable

        Dim sda As SqlDataAdapter
        sda = New SqlDataAdapter(cmd1)
        ' The adapter runs cmd1 again to fill Tb1, and Tb1 becomes the unbound source for the copy
        ' below.
        sda.Fill(Tb1)

        DataGridView1.DataSource = Tb1
        con1.Close()
L0:
        On Error GoTo L1
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            GoTo L1
        End If

        Dim dv, dv2, v As Integer
        ' Steps through the binding source once per existing row, calling RemoveCurrent and then
        ' MoveNext, to clear the previous voucher's lines before the copy.
        dv = LedgerVoucherTBLDataGridView.RowCount + 1
        LedgerVoucherTBLBindingSource.MoveFirst()
        For v = 1 To Val(dv) - 1
            LedgerVoucherTBLBindingSource.RemoveCurrent()
            LedgerVoucherTBLBindingSource.MoveNext()
        Next
L1:
        On Error GoTo L2

        dv2 = 0
        ' Adds one bound row for each fetched row. On an empty result the loop runs from 0 to -1
        ' and adds nothing.
        For dv2 = 0 To DataGridView1.RowCount - 1

            LedgerVoucherTBLBindingSource.AddNew()
            ' Columns 0 to 12 copy straight across, but the order differs after that.
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(0).Value = DataGridView1.Rows(dv2).Cells(0).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(1).Value = DataGridView1.Rows(dv2).Cells(1).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(2).Value = DataGridView1.Rows(dv2).Cells(2).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(3).Value = DataGridView1.Rows(dv2).Cells(3).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(4).Value = DataGridView1.Rows(dv2).Cells(4).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(5).Value = DataGridView1.Rows(dv2).Cells(5).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(6).Value = DataGridView1.Rows(dv2).Cells(6).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(7).Value = DataGridView1.Rows(dv2).Cells(7).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(8).Value = DataGridView1.Rows(dv2).Cells(8).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(9).Value = DataGridView1.Rows(dv2).Cells(9).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(10).Value = DataGridView1.Rows(dv2).Cells(10).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(11).Value = DataGridView1.Rows(dv2).Cells(11).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(12).Value = DataGridView1.Rows(dv2).Cells(12).Value
            ' Destination columns 13 to 15 take source columns 21 to 23, and destination columns
            ' 16 to 23 take source columns 13 to 20. For example, bound column 16, which is summed
            ' into BillAmountNet, comes from fetched column 13.
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(13).Value = DataGridView1.Rows(dv2).Cells(21).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(14).Value = DataGridView1.Rows(dv2).Cells(22).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(15).Value = DataGridView1.Rows(dv2).Cells(23).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(16).Value = DataGridView1.Rows(dv2).Cells(13).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(17).Value = DataGridView1.Rows(dv2).Cells(14).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(18).Value = DataGridView1.Rows(dv2).Cells(15).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(19).Value = DataGridView1.Rows(dv2).Cells(16).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(20).Value = DataGridView1.Rows(dv2).Cells(17).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(21).Value = DataGridView1.Rows(dv2).Cells(18).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(22).Value = DataGridView1.Rows(dv2).Cells(19).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(23).Value = DataGridView1.Rows(dv2).Cells(20).Value
            ' Columns 24 to 27 copy straight across again.
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(24).Value = DataGridView1.Rows(dv2).Cells(24).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(25).Value = DataGridView1.Rows(dv2).Cells(25).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(26).Value = DataGridView1.Rows(dv2).Cells(26).Value
            LedgerVoucherTBLDataGridView.Rows(dv2).Cells(27).Value = DataGridView1.Rows(dv2).Cells(27).Value

        Next dv2

L2:
        On Error GoTo L3
        Dim Sts As String
        ' The header fields come from the current line. Column 5 gives the voucher date, column 6
        ' the posting and cheque dates, column 21 the cheque number and reference, column 24 the
        ' project, column 26 ComboBox2 and column 27 the account type in ActLBL.
        If (LedgerVoucherTBLDataGridView.RowCount) <> "0" Then
            VCDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
            PostingDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqDtTXT.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
            ReferTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
            ProjectRefLbl.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value
            ComboBox2.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value
            ActLBL.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(27).Value
            ' The party account is read from column 9 for customer receipts and from column 8 for
            ' supplier payments.
            If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
                Accounts.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                AcTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            End If
            If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
                Accounts.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                AcTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            End If
            Sts = DataGridView1.CurrentRow.Cells(4).Value
        End If
L3:
        ' With no stored lines the form is treated as a new voucher: Alter is cleared, Panel3 is
        ' shown and the header texts are emptied. Otherwise Alter marks it as an existing voucher.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            Alter.Checked = False
            Panel3.Visible = True
            On Error GoTo L4
            ChqDtTXT.Text = ""
            ReferTxt.Text = ""
            AcTxt.Text = ""
L4:
        Else
            Alter.Checked = True
            Panel3.Visible = False
        End If

        ' dv1 is a String, so each addition converts to a number; cells of 100 and 50.5 leave
        ' "150.5".
        dv1 = 0
        For v = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            dv1 = dv1 + LedgerVoucherTBLDataGridView.Rows(v).Cells(16).Value
        Next
        BillAmountNet.Text = dv1

        ' The company decimal setting becomes a format pattern; with a setting of N2, 1234.5
        ' becomes "1,234.50", and removing commas leaves "1234.50".
        Dim dx As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BillAmountNet.Text = String.Format(dx, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

        ' Narrows the permission rows to this user and voucher title. A "Block" value in column 4
        ' disables SaveBtn2 only for an existing voucher, so new vouchers can still be saved.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"
        If DataGridView3.CurrentRow.Cells(4).Value = "Block" And Alter.Checked = True Then
            SaveBtn2.Enabled = False
        Else
            SaveBtn2.Enabled = True
        End If

        'LedgerVoucherTBL Alt
        If Alter.Checked = True Then
            VCActivity.Visible = True
            LinkLabel4.Visible = True
        Else
            VCActivity.Visible = False
            LinkLabel4.Visible = False
        End If
        'LedgerVoucherTBL Alt

        Dim BVSettleTotal As String = 0
        Dim list As Integer

        For list = 0 To BVSettleDataGridView.RowCount - 1
            ' Sums the settled amounts in column 4 and formats them with the same decimal pattern
            ' as the net amount.
            BVSettleTotal = BVSettleTotal + BVSettleDataGridView.Rows(list).Cells(4).Value
        Next
        SettledTot.Text = BVSettleTotal

        Dim SettletxtCur As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        SettledTot.Text = String.Format(SettletxtCur, CDbl(SettledTot.Text))
        SettledTot.Text = SettledTot.Text.Replace(",", String.Empty)



        'Customer Ledger
        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Or VoucherTypeLabel1.Text = "Receipt (Customers)" Then


            ' ActLBL, read from column 27, decides what the second ledger list offers: cash and
            ' bank accounts when it is blank, or only the named ledger for the three adjustment
            ' types. Any other value leaves both filters as they were.
            If ActLBL.Text = "" Then
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
                LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'"
            End If

            If ActLBL.Text = "Discount Allowed" Then
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
                LedgerHeadTblBindingSource1.Filter = "LedName ='Discount Allowed'"
            End If

            If ActLBL.Text = "Write Off" Then
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
                LedgerHeadTblBindingSource1.Filter = "LedName ='Write Off'"
            End If

            If ActLBL.Text = "Discount Received" Then
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
                LedgerHeadTblBindingSource1.Filter = "LedName ='Discount Received'"
            End If

        End If

        ' Starts billloadtimer as the last step, after the grids and header fields have been
        ' filled.
        billloadtimer.Enabled = True
        Cursor = Cursors.Default
    End Sub
    Private Sub VCDate_ValueChanged(sender As Object, e As EventArgs) Handles VCDate.ValueChanged

    End Sub

    Private Sub VCDate_LostFocus(sender As Object, e As EventArgs) Handles VCDate.LostFocus
        ' Copies the voucher date into the posting date whenever the date picker loses focus; a
        ' load instead sets the posting date separately from column 6.
        PostingDate.Text = VCDate.Text
    End Sub
    Private Sub RecPayFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Clears TempVcno when the form closes.
        TempVcno.Text = ""
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged

        ' The ledger lookup grid is shown only while there is search text.
        If SearchText2.Text <> "" Then
            LedgerHeadTblDataGridView.Visible = True
        Else
            LedgerHeadTblDataGridView.Visible = False
        End If

        ' If building a filter fails, control jumps to L0 and the previous filter stays in place.
        On Error GoTo L0
        If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                ' Receipts search customers and payments search suppliers, on the field chosen in
                ' ItemSearchModeComboBox. Empty text gives Like '%%', which leaves the filter
                ' restricted only by ledger type.
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedName Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedgID Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mob" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedMobNo Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
        End If

        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedName Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedgID Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mob" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedMobNo Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
        End If
L0:

    End Sub

    ''' <summary>
    ''' Makes user text safe inside a quoted Like pattern in a DataView filter. Brackets and the *
    ''' and % wildcards are wrapped in brackets, and quotes are doubled, so "50%" becomes "50[%]"
    ''' and "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows the index of the column the cursor has entered in CellNoTxt.
    ''' </summary>
    Private Sub LedgerVoucherTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellEnter
        CellNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentCell.ColumnIndex
    End Sub

End Class
