' Drives the entry side of a customer-receipt or supplier-payment voucher. A one-shot timer sets
' the voucher number, ledger filters and permission-based button states, then runs the load
' routine. The Add button builds the single party row in the voucher grid from the selected ledger
' head. The save button checks the amount, an optional daily voucher cap and the creation
' permission before showing the confirmation group box. The voucher title in TittleHead and the
' branch on the main MDI form key every lookup and filter, and grid cells are addressed by fixed
' column indexes, so the bound column order must not change.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox2 As GroupBox
    ''' <summary>
    ''' Shows the permission row for the current user and voucher title; Timer1_Tick and
    ''' SaveBtn2_Click compare its cells 2, 3, 5, 6, 7, 8 and 10 with "Block".
    ''' </summary>
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents VoucherTypeLabel1 As Label
    ''' <summary>
    ''' Receives cell 4 of the chosen ledger head when the party row is added.
    ''' </summary>
    Friend WithEvents SupOrCus As TextBox
    ''' <summary>
    ''' When not empty, Timer1_Tick uses this as the voucher number instead of the next number from
    ''' the database; Button9_Click clears it.
    ''' </summary>
    Friend WithEvents TempVcno As TextBox
    ''' <summary>
    ''' Filtered to the setting row for this title and branch; column 1 of its current row is copied
    ''' to MenueFrm.VCTypeTemp, so a matching row must exist.
    ''' </summary>
    Friend WithEvents VoucherSettingTBLDataGridView As DataGridView
    ''' <summary>
    ''' Any value other than 0 stops Button4 from closing the form and forces a save instead.
    ''' </summary>
    Friend WithEvents ClickCount As Label
    Friend WithEvents ProjectRefLbl As TextBox
    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    ''' <summary>
    ''' Chooses which accounts the second ledger binding source lists: blank means cash or bank
    ''' accounts, and one of three names narrows it to that one ledger.
    ''' </summary>
    Friend WithEvents ActLBL As Label

    ''' <summary>
    ''' Allows exactly one party row per voucher and needs a ledger chosen in the search box; the
    ''' new row is filled from the form header, the main form and the current ledger head row.
    ''' </summary>
    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click

        If LedgerVoucherTBLDataGridView.RowCount <> 0 Then
            MsgForm.MsgLabel.Text = "Party Already selected"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        If SearchText2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Leadger"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' AddNew appends a row and moves the binding position onto it; the next line uses that
        ' position to make the new row current.
        LedgerVoucherTBLBindingSource.AddNew()
        ' Mono's grid does not follow the new position when it had no current row before.
        LedgerVoucherTBLDataGridView.CurrentCell = LedgerVoucherTBLDataGridView.Rows(LedgerVoucherTBLBindingSource.Position).Cells(12)
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = VcNoTxt.Text
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value

        ' Renumbers column 7 as a 1-based serial over all rows; because of the one-row guard the
        ' new row always receives 1.
        Dim Rownumber As Integer = 0
        For Rownumber = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            LedgerVoucherTBLDataGridView.Rows(Rownumber).Cells(7).Value = Rownumber + 1
        Next


        ' Sorting on the serial keeps the display order the same as the numbering.
        LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

        ' Receipts put the ledger head id (cell 0) in column 8 and its cells 4 and 5 in columns 10
        ' and 11, leaving 19 and 20 blank. Payments mirror this: id in column 9 and cells 4 and 5
        ' in columns 19 and 20. With any other label these cells stay unset.
        If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = ""
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = "Being "
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = ""
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = ""

        End If
        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = ""
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = ""
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = ""
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = "Being "

            LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
        End If

        LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = MdiMainFrm.UserLBL.Text
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value = ChqNoTxt.Text
        ' The four amount columns start at "0"; RecPayFrm_Activated applies the decimal-place
        ' format to them.
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = "0"
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "0"
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = "0"
        LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = "0"

        ' Hides the ledger picker and puts the cursor in the narration cell, which already reads
        ' "Being ".
        LedgerHeadTblDataGridView.Visible = False
        LedgerVoucherTBLDataGridView.Focus()
        LedgerVoucherTBLDataGridView.CurrentCell = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12)
        SupOrCus.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
        ' Starts billloadtimer; its handler runs after this method returns, once the row is
        ' complete.
        billloadtimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs once to prepare the form, because it disables itself at the end.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        VcNote.Text = "Branch : " & MdiMainFrm.branchlbl.Text
        Dim LastRefNo As String
        ' The next number is LastINVNo for this title and branch plus one. For example, "57" gives
        ' 58. Val of a missing or empty value is 0, so a new voucher type starts at 1.
        If TempVcno.Text = "" Then

            con23.ConnectionString = Form1.DTConText.Text
            If (con23.State = ConnectionState.Open) Then
                con23.Close()

            End If
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd23.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd23.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd23.ExecuteNonQuery()
            Dim dr As SqlDataReader

            dr = cmd23.ExecuteReader()
            If dr.Read() Then
                LastRefNo = dr(0).ToString()
            End If
            con23.Close()
            VcNoTxt.Text = Val(LastRefNo) + 1
        End If

        ' A preset number takes the place of the database value.
        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text

        End If
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TittleHead.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"

        ' For both voucher types the first source always lists accounts that are not cash or bank.
        ' The second depends on ActLBL, and any other ActLBL value leaves both filters as they
        ' were.
        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Or VoucherTypeLabel1.Text = "Receipt (Customers)" Then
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

        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        MenueFrm.VCTypeTemp.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        ' Narrows the permission grid to this user and voucher; the checks below read its current
        ' row.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"

        ' A block in cell 2 closes the form. Close does not end this handler, so the remaining
        ' steps still run.
        If DataGridView3.CurrentRow.Cells(2).Value = ("Block") Then
            Me.Close()
            Global.System.Data.SqlClient.SqlConnection.ClearAllPools()
            Timer1.Enabled = False
            MsgForm.MsgLabel.Text = "User Permission Blocked"
            MsgForm.Show()
            MsgForm.TopMost = True
        End If


        ' Cells 6, 5, 7, 8 and 10 map to LoadBtn, DeleteInv, Button9, Button10 and AttachDocBtn
        ' respectively.
        If DataGridView3.CurrentRow.Cells(6).Value = ("Block") Then
            LoadBtn.Enabled = False
        Else
            LoadBtn.Enabled = True
        End If

        If DataGridView3.CurrentRow.Cells(5).Value = ("Block") Then
            DeleteInv.Enabled = False
        Else
            DeleteInv.Enabled = True
        End If

        If DataGridView3.CurrentRow.Cells(7).Value = ("Block") Then
            Button9.Enabled = False
        Else
            Button9.Enabled = True
        End If

        If DataGridView3.CurrentRow.Cells(8).Value = ("Block") Then
            Button10.Enabled = False
        Else
            Button10.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(10).Value = ("Block") Then
            AttachDocBtn.Enabled = False
        Else
            AttachDocBtn.Enabled = True
        End If

        ' Shows only the id column that AddBtn_Click fills for this voucher type.
        If VoucherTypeLabel1.Text = "Receipt (Customers)" Then
            LedgerVoucherTBLDataGridView.Columns(8).Visible = True
            LedgerVoucherTBLDataGridView.Columns(9).Visible = False
        End If
        If VoucherTypeLabel1.Text = "Payment (Suppliers)" Then

            LedgerVoucherTBLDataGridView.Columns(8).Visible = False
            LedgerVoucherTBLDataGridView.Columns(9).Visible = True
        End If
        If ProjectDashboard.Visible = True Then
            ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
        End If
        SearchText2.Focus()
        ' A direct call runs LoadBtn_Click even when LoadBtn was just disabled, because Enabled
        ' only affects user clicks.
        LoadBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click

        ' Val returns 0 for blank or non-numeric text, so an empty amount is rejected too.
        If Val(BillAmountNet.Text) = 0 Then
            MsgForm.MsgLabel.Text = "Error : A voucher with a zero value cannot be saved."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' Under "Free" permission, rows dated on the voucher date in TransactionSingleTBL and
        ' LedgerVoucherTBL are counted and the sum is capped. For example, 12 + 9 = 21 stops the
        ' save, while 11 + 9 = 20 continues.
        If MdiMainFrm.PermissionLBL.Text = "Free" Then
            Dim MaVcNum As String

            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If (cndcon.State = ConnectionState.Open) Then

                cndcon.Close()
            End If
            cndcon.Open()
            If (cndcon.State = ConnectionState.Open) Then

                cndcon.Close()
            End If
            cndcon.Open()

            cndcmd = cndcon.CreateCommand()
            cndcmd.CommandType = CommandType.Text
            ' A BETWEEN with the same MM/dd/yyyy date at both ends limits the count to that single
            ' day.
            cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between '" & VCDate.Value.ToString("MM/dd/yyyy") & "' And '" & VCDate.Value.ToString("MM/dd/yyyy") & "'"
            cndcmd.ExecuteNonQuery()
            Dim dr As SqlDataReader

            dr = cndcmd.ExecuteReader()

            If dr.Read() Then
                MaVcNum = dr(0).ToString()
            End If
            cndcon.Close()     'Closing the connection
            Dim LiVcNum As String

            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If (cndcon.State = ConnectionState.Open) Then

                cndcon.Close()
            End If
            cndcon.Open()

            If (cndcon.State = ConnectionState.Open) Then

                cndcon.Close()
            End If
            cndcon.Open()

            cndcmd = cndcon.CreateCommand()
            cndcmd.CommandType = CommandType.Text
            cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between '" & VCDate.Value.ToString("MM/dd/yyyy") & "' And '" & VCDate.Value.ToString("MM/dd/yyyy") & "'"
            cndcmd.ExecuteNonQuery()
            Dim dr1 As SqlDataReader

            dr1 = cndcmd.ExecuteReader()

            If dr1.Read() Then
                LiVcNum = dr1(0).ToString()
            End If
            cndcon.Close()     'Closing the connection
            Dim Sumofvouchers As String = Val(MaVcNum) + Val(LiVcNum)
            If Val(Sumofvouchers) > 20 Then
                MsgForm.MsgLabel.Text = "DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            Else
                ' Rebuilds the narration from the settled-bill grid: each row adds "[Vc Date : …,
                ' Vc : …, Vc No : …, Amt : …] - ". The result replaces the "Being " text in cell
                ' 12, so AddBtn_Click must have created the current row first.
                NarrationTxt.Text = ""
                Dim Il As Integer
                For Il = 0 To BVSettleDataGridView.RowCount - 1
                    Dim Pamount As String = (BVSettleDataGridView.Rows(Il).Cells(4).Value)
                    NarrationTxt.Text = NarrationTxt.Text + "[Vc Date : " + BVSettleDataGridView.Rows(Il).Cells(8).Value + ", Vc : " + BVSettleDataGridView.Rows(Il).Cells(2).Value + ", Vc No : " + BVSettleDataGridView.Rows(Il).Cells(3).Value + ", Amt : " + Pamount + "] - "
                Next
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = NarrationTxt.Text
                UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"

                ' A block in cell 3 stops new vouchers only; it is ignored when Alter is checked,
                ' which marks an edit of an existing voucher.
                If DataGridView3.CurrentRow.Cells(3).Value = ("Block") And Alter.Checked = False Then

                    MsgForm.MsgLabel.Text = "User Permission Blocked For New Creation"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' Showing GroupBox2 is the next step of saving; this handler writes nothing to
                    ' the database itself.
                    GroupBox2.Visible = True

                    If ProjectDashboard.Visible = True Then
                        ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
                    End If
                End If

            End If


            ' A positive wait value shows the administrator message as a modal dialog, with the
            ' number of seconds taken from the main form.
            If (Val(MdiMainFrm.distseclbl.Text)) > 0 Then
                AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
                AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
                AdminMsgFrm.ShowDialog()
                Exit Sub
            End If

        Else

            ' Without the Free permission, the same narration and permission steps run without the
            ' daily count.
            NarrationTxt.Text = ""
            Dim Il As Integer
            For Il = 0 To BVSettleDataGridView.RowCount - 1
                Dim Pamount As String = (BVSettleDataGridView.Rows(Il).Cells(4).Value)
                NarrationTxt.Text = NarrationTxt.Text + "[Vc Date : " + BVSettleDataGridView.Rows(Il).Cells(8).Value + ", Vc : " + BVSettleDataGridView.Rows(Il).Cells(2).Value + ", Vc No : " + BVSettleDataGridView.Rows(Il).Cells(3).Value + ", Amt : " + Pamount + "] - "
            Next
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = NarrationTxt.Text
            UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"

            If DataGridView3.CurrentRow.Cells(3).Value = ("Block") And Alter.Checked = False Then

                MsgForm.MsgLabel.Text = "User Permission Blocked For New Creation"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                GroupBox2.Visible = True

                If ProjectDashboard.Visible = True Then
                    ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
                End If
            End If

        End If

        If (Val(MdiMainFrm.distseclbl.Text)) > 0 Then
            AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
            AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
            AdminMsgFrm.ShowDialog()
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Stretches the background shape over the whole form. The decimal format from the main form is
    ''' applied again on each activation, so a changed setting takes effect when the user returns to
    ''' this form.
    ''' </summary>
    Private Sub RecPayFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        Dim Decpls1 As String
        Decpls1 = MdiMainFrm.ComDesimalPlsTextBox.Text

        LedgerVoucherTBLDataGridView.Columns(13).DefaultCellStyle.Format = Decpls1
        LedgerVoucherTBLDataGridView.Columns(14).DefaultCellStyle.Format = Decpls1
        LedgerVoucherTBLDataGridView.Columns(15).DefaultCellStyle.Format = Decpls1
        LedgerVoucherTBLDataGridView.Columns(16).DefaultCellStyle.Format = Decpls1

        BVSettleDataGridView.Columns(4).DefaultCellStyle.Format = Decpls1

        LedgerMainTBLDataGridView.Columns(7).DefaultCellStyle.Format = Decpls1
        LedgerMainTBLDataGridView.Columns(8).DefaultCellStyle.Format = Decpls1
        LedgerMainTBLDataGridView.Columns(9).DefaultCellStyle.Format = Decpls1
        LedgerMainTBLDataGridView.Columns(14).DefaultCellStyle.Format = Decpls1
        LedgerMainTBLDataGridView.Columns(15).DefaultCellStyle.Format = Decpls1
    End Sub

    ''' <summary>
    ''' While ClickCount is not 0, closing is refused and SaveBtnn_Click is run. Otherwise the title
    ''' is left in MenueFrm before the form closes.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If ClickCount.Text <> 0 Then
            MsgForm.MsgLabel.Text = "You Can't Close Without Saving. BillWise Settled Voucher Must need To Save. Please Click OK To Save This Voucher"
            MsgForm.Show()
            MsgForm.TopMost = True
            GroupBox2.Visible = True
            SaveBtnn_Click(sender, e)
        Else

            MenueFrm.VouvhrTemp.Text = TittleHead.Text
            Me.Close()
            Global.System.Data.SqlClient.SqlConnection.ClearAllPools()

        End If

    End Sub


    Private Sub MenuBtn_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click

        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the menu strip after opening the options form.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        JournalOptionsFrm.TopMost = True
        JournalOptionsFrm.Show()
        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Closes this form and re-enables MenueFrm's timer, whose handler runs on a later tick.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click

        Me.Close()
        Global.System.Data.SqlClient.SqlConnection.ClearAllPools()

        MenueFrm.Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' When altering, stores the current voucher number in LastVcNoB for this title and branch. It
    ''' then hands the title and number to the print form and clears TempVcno, so a later
    ''' Timer1_Tick takes the number from the database again.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        If Alter.Checked = True Then

            con15.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If (con15.State = ConnectionState.Open) Then

                con15.Close()
            End If
            con15.Open()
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
        JournalPrintFrm.Show()
        JournalPrintFrm.TopMost = True
        Me.Close()
    End Sub

End Class
