' Drives the toolbar of the voucher form: closing and refreshing it, stepping between voucher
' numbers, printing, deleting, removing lines, and passing the voucher to the ledger, journal,
' attachment and bill-wise settlement forms. A voucher is identified by its name in
' TittleHead.Text, its number in VcNoTxt.Text and the branch in MdiMainFrm.branchlbl.Text, and
' every SQL statement here filters on that triple. Alter.Checked marks a voucher loaded for
' alteration; printing updates VoucherSettingTBL only when it is set, and delete and settlement
' refuse to run without it. Each database step builds its connection string from a DTConText text
' box plus ";Persist Security Info=True", opens, runs one statement and closes. Several handlers
' fill fields on another form before calling Me.Close(), so those assignments must stay ahead of
' the close.
Imports System.Data.SqlClient

Partial Public Class RecPayFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read through Val by DeleteInv; any non-zero figure blocks deletion until settlements are
    ''' removed.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Recomputed by RemoveSelectedBtn from grid column 15 and written into the delete audit notes.
    ''' </summary>
    Friend WithEvents TaxTotal As System.Windows.Forms.Label
    ''' <summary>
    ''' Recomputed by RemoveSelectedBtn from grid column 13 and written into the delete audit notes.
    ''' </summary>
    Friend WithEvents GrossTot As System.Windows.Forms.Label
    ''' <summary>
    ''' Button4 lets the form close only while this reads zero; any other value forces the save path
    ''' instead.
    ''' </summary>
    Friend WithEvents ClickCount As System.Windows.Forms.Label
    ''' <summary>
    ''' Copied to BillWiseSettle02.printpermission when bill-wise settlement opens.
    ''' </summary>
    Friend WithEvents PrintModeTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Only Yes acts; No and Cancel leave the form open and unchanged.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Select Case MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                ' The label text is converted to a number for this comparison.
                If ClickCount.Text = 0 Then

                    ' The voucher title is handed to the menu form before this form closes, while
                    ' TittleHead is still readable.
                    MenueFrm.VouvhrTemp.Text = TittleHead.Text
                    Me.Close()
                    ' Clearing the pools after closing releases pooled connections held for this
                    ' form's database work.
                    SqlConnection.ClearAllPools()
                Else
                    ' The form stays open: GroupBox2 is revealed and the save handler runs with
                    ' the same sender and arguments.
                    MsgBox("You Can't Close Without Saving. BillWise Settled Voucher Must need To Save. Please Click OK To Save This Voucher")
                    GroupBox2.Visible = True
                    Call SaveBtnn_Click(sender, e)
                End If

            Case MsgBoxResult.Cancel

            Case MsgBoxResult.No

        End Select


    End Sub

    ''' <summary>
    ''' Toggles the toolbar strip; the other handlers hide it again once they have acted.
    ''' </summary>
    Private Sub MenuBtn_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If
    End Sub

    Private Sub NewHeadBtn_Click(sender As Object, e As EventArgs) Handles NewHeadBtn.Click
        ' VCTemp is set to "Ledgers" before NewLedgerFrm is shown as an MDI child of the main
        ' window.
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
    ''' Closes without saving, releases pooled connections and re-enables the menu form's Timer1.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click
        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Records this voucher number as LastVcNoB for an altered voucher, then opens JournalPrintFrm
    ''' modally and closes this form only after that dialog returns.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click



        If Alter.Checked = True Then
            ' Unlike the other handlers, this connection string comes from Form1 rather than
            ' MdiMainFrm.
            con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            ' con15 is shared at class level, so it is closed first if still open; opening an
            ' already open connection throws.
            If con15.State = ConnectionState.Open Then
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
        ' TempVcno is cleared before the modal print dialog opens.
        TempVcno.Text = ""
        JournalPrintFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks run in order: statement lock, empty or unsaved voucher, outstanding settlements, then
    ''' a Yes/No/Cancel confirmation.
    ''' </summary>
    Private Sub DeleteInv_Click(sender As Object, e As EventArgs) Handles DeleteInv.Click
        ' The comparison is <=, so a posting date equal to the lock date is refused as well as
        ' earlier ones.
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value <= LedStatementLockDateDateTimePicker.Value Then
            MsgBox("Cant delete this voucher, Statement locked on this account.")
        Else
            If LedgerVoucherTBLDataGridView.RowCount = "0" Or Alter.Checked = False Then
                MsgBox("Cant Delete Empty Voucher.")
            Else
                If Val(Label3.Text) <> 0 Then
                    MsgBox("Please Remove All Settlement From This Voucher Before Delete.")
                Else



                    Select Case MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
                        Case MsgBoxResult.Yes
                            Dim consave As SqlConnection = New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

                            ' Both pickers are set to now so their Text values form the AMDateTime
                            ' string below.
                            MdiMainFrm.MainDate.Value = DateTime.Now
                            MdiMainFrm.MainTime.Value = DateTime.Now
                            ' The audit row goes into ActivityMonitor2 before any delete, so the
                            ' totals and voucher key it records are read while the form still
                            ' shows them.
                            Dim cmdsale As SqlCommand = New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", consave)

                            cmdsale.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
                            cmdsale.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                            cmdsale.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                            cmdsale.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                            cmdsale.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                            cmdsale.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                            ' The voucher type comes from column 1 of the current row of
                            ' VoucherSettingTBLDataGridView, so that grid needs a current row.
                            cmdsale.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                            cmdsale.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                            cmdsale.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
                            ' Notes join the three totals as displayed, e.g. " Gross Amt : 100.00,
                            ' Trax Total : 5.00, Net Amount : 105.00".
                            cmdsale.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Gross Amt : " + GrossTot.Text + ", Trax Total : " + TaxTotal.Text + ", Net Amount : " + BillAmountNet.Text
                            If consave.State = ConnectionState.Open Then
                                consave.Close()
                            End If
                            consave.Open()
                            Dim tablesale As Integer
                            tablesale = cmdsale.ExecuteNonQuery

                            ' One affected row is expected; any other count shows "Error", yet
                            ' execution continues to the deletes.
                            If tablesale = 1 Then
                            Else
                                MsgBox("Error")
                            End If

                            consave.Close()

                            ' Line rows go first from LedgerVoucherTBL, then the matching rows
                            ' from LedgerMainTBL, both keyed by number, branch and name.
                            con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

                            If con2.State = ConnectionState.Open Then
                                con2.Close()
                            End If
                            con2.Open()
                            cmd2 = con2.CreateCommand
                            cmd2.CommandType = CommandType.Text
                            cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @LedSinVoucherNo and LedSinBranch = @LedSinBranch and LedSinVoucherName = @LedSinVoucherName"
                            cmd2.Parameters.AddWithValue("@LedSinVoucherNo", VcNoTxt.Text)
                            cmd2.Parameters.AddWithValue("@LedSinBranch", MdiMainFrm.branchlbl.Text)
                            cmd2.Parameters.AddWithValue("@LedSinVoucherName", TittleHead.Text)
                            cmd2.ExecuteNonQuery()
                            con2.Close()

                            ' Each statement runs on its own connection with no shared
                            ' transaction, so each commits independently.
                            con3.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

                            If con3.State = ConnectionState.Open Then
                                con3.Close()
                            End If
                            con3.Open()
                            cmd3 = con3.CreateCommand
                            cmd3.CommandType = CommandType.Text
                            cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @LedVoucherNumber and LedBranch = @LedBranch and LedVoucherName = @LedVoucherName"
                            cmd3.Parameters.AddWithValue("@LedVoucherNumber", VcNoTxt.Text)
                            cmd3.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
                            cmd3.Parameters.AddWithValue("@LedVoucherName", TittleHead.Text)
                            cmd3.ExecuteNonQuery()
                            con3.Close()

                            Me.Close()
                            SqlConnection.ClearAllPools()

                        Case MsgBoxResult.Cancel

                        Case MsgBoxResult.No

                    End Select
                End If


            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the current grid line, renumbers the rest and recomputes the net, tax and gross
    ''' totals from the remaining rows.
    ''' </summary>
    Private Sub RemoveSelectedBtn_Click(sender As Object, e As EventArgs) Handles RemoveSelectedBtn.Click
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            MsgBox("Cant Rermove without entries.")
        Else
            LedgerVoucherTBLBindingSource.RemoveCurrent()
            Dim ddeight As Integer = 0
            For ddeight = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                LedgerVoucherTBLDataGridView.Rows(ddeight).Cells(7).Value = ddeight + 1
            Next

            ' Sums column 16 over all remaining rows for the net amount; the tax (15) and gross
            ' (13) sums below follow the same pattern.
            Dim d As String
            d = 0
            Dim gone As Integer = 0
            For gone = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                d = d + LedgerVoucherTBLDataGridView.Rows(gone).Cells(16).Value
            Next
            BillAmountNet.Text = d
            Dim s As String
            ' The company decimal setting becomes a format string; if it were N2, 1234.5 would
            ' format as "1,234.50" and the comma strip then leaves "1234.50".
            s = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            BillAmountNet.Text = String.Format(s, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

            Dim gtone As String
            gtone = 0
            Dim gtwon As Integer = 0
            For gtwon = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                gtone = gtone + LedgerVoucherTBLDataGridView.Rows(gtwon).Cells(15).Value
            Next
            TaxTotal.Text = gtone
            Dim gts As String
            gts = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            TaxTotal.Text = String.Format(gts, CDbl(TaxTotal.Text))
            TaxTotal.Text = TaxTotal.Text.Replace(",", String.Empty)

            Dim gfone As String
            gfone = 0
            Dim gfotwon As Integer = 0
            For gfotwon = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                gfone = gfone + LedgerVoucherTBLDataGridView.Rows(gfotwon).Cells(13).Value
            Next

            GrossTot.Text = gfone

            Dim gfts As String
            gfts = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            GrossTot.Text = String.Format(gfts, CDbl(GrossTot.Text))
            GrossTot.Text = GrossTot.Text.Replace(",", String.Empty)
        End If

        ' Runs on both branches, so the strip hides even when nothing was removed.
        FormStrip.Visible = False
    End Sub

    Private Sub AttachDocBtn_Click(sender As Object, e As EventArgs) Handles AttachDocBtn.Click
        AttachDocFrm.MdiParent = MdiMainFrm
        ' The attachment form gets "Transactions" as its heading plus this voucher's name and
        ' number.
        AttachDocFrm.HeadTxt.Text = "Transactions"
        AttachDocFrm.DocNameTxt.Text = TittleHead.Text
        AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text

        AttachDocFrm.Show()
        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Settlement is allowed only for a saved voucher with exactly one line whose party column
    ''' marks a customer or supplier.
    ''' </summary>
    Private Sub BllSettleBtn_Click(sender As Object, e As EventArgs) Handles BllSettleBtn.Click

        If Alter.Checked = True Then
            If LedgerVoucherTBLDataGridView.RowCount = "1" Then

                ' Column 10 is tested for "Customer" but column 19 for "Supplier"; if neither
                ' matches, nothing opens and no message appears.
                If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = "Customer" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = "Supplier" Then


                    ' Columns 8, 9 and 12 of the single line go to crledtext, drledtxt and
                    ' NarrationTXT; name, number and net amount are also stored as the back
                    ' values.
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
                    ' This form closes right after BillWiseSettle02 is shown as an MDI child.
                    Me.Close()

                End If

            Else
                MsgBox("Billwise settlement accept single line entry only.")
            End If
        Else
            MsgBox("Please save the voucher")
        End If

        FormStrip.Visible = False

    End Sub

    ''' <summary>
    ''' Steps to the previous number, e.g. "12" becomes "11"; Val turns non-numeric text into 0, so
    ''' an empty box becomes -1.
    ''' </summary>
    Private Sub MoveBackBtn_Click(sender As Object, e As EventArgs) Handles MoveBackBtn.Click
        VcNoTxt.Text = Val(VcNoTxt.Text) - 1
        ' Clearing Alter marks the voucher as not yet loaded before loadclktimer is enabled again.
        Alter.Checked = False
        loadclktimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Steps to the next number, e.g. "12" becomes "13", and then re-enables loadclktimer just as
    ''' MoveBackBtn does.
    ''' </summary>
    Private Sub MoveForwordBtn_Click(sender As Object, e As EventArgs) Handles MoveForwordBtn.Click
        VcNoTxt.Text = Val(VcNoTxt.Text) + 1
        Alter.Checked = False
        loadclktimer.Enabled = True
    End Sub


End Class
