' Prepares the journal voucher form once, when its timer first ticks. It sets the next voucher
' number, narrows the two ledger lists by voucher type and presets the cash or bank account. It
' then applies the current user's permissions to the form's buttons and loads data through
' LoadBtn_Click before stopping the timer. When the permission label reads Free, it also counts
' the day's entries and closes the form past twenty.
Imports System.Data.SqlClient
Partial Public Class Journalfrm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this holds text, the timer uses it as the voucher number instead of reading the next
    ''' number from the settings table.
    ''' </summary>
    Friend WithEvents TempVcno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Timer1 is turned off at the end of the load step, or earlier on a full permission block, so
    ''' the body runs as a one-time startup routine rather than on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        VcNote.Text = "Branch : " & MdiMainFrm.branchlbl.Text

        Dim VoucherNumbersr As String


        '===GETS LAST VOUCHER NUMBER FROM DATABASE========
        If TempVcno.Text = "" Then
            ' The connection string is read from Form1's text box each time, so this lookup
            ' follows whatever database that form currently names.
            con23.ConnectionString = Form1.DTConText.Text
            ' Closing first lets Open succeed if the shared connection was left open earlier.
            If con23.State = ConnectionState.Open Then con23.Close()
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            ' Title and branch together select one settings row; if none matches, VoucherNumbersr
            ' is never assigned.
            cmd23.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd23.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd23.ExecuteNonQuery()
            Dim DR32 As SqlDataReader
            DR32 = cmd23.ExecuteReader
            If DR32.Read Then
                VoucherNumbersr = DR32.Item(0).ToString
            End If
            con23.Close()
            ' Val turns a missing or non-numeric value into 0, so no settings row gives voucher 1,
            ' while a stored 57 gives 58.
            VcNoTxt.Text = Val(VoucherNumbersr) + 1

        End If

        ' Checked after the lookup, so a preset number replaces the value just read from the
        ' database.
        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text
        End If

        ' The settings grid is narrowed to this title and branch; its current row, read below,
        ' gives the voucher type (a branch without a row for this title leaves it as it was).
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TittleHead.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"

        'TO CHANGE THE COMBO SOURCE IN JOURNAL VOUCHER
        If VoucherTypeLabel1.Text = "Payment" Then
            ' The two ledger lists are filtered as a pair: Payment shows cash or bank accounts in
            ' the first and all others in the second, Receipt swaps them, Contra shows cash or
            ' bank in both, and Journal leaves both filters as they were.
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific <> 'CashOrBank'"
        End If
        If VoucherTypeLabel1.Text = "Receipt" Then
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'"
        End If
        If VoucherTypeLabel1.Text = "Contra" Then
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'"
        End If
        If VoucherTypeLabel1.Text = "Journal" Then
        End If

        ' Each cash or bank case clears both combos before setting one, so a value from an earlier
        ' preset is dropped. Payment and Contra fill the pay-from side, Receipt the ledger side.
        If TransaMade.Text = "PaymentCash" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            PayFromCombo.Text = "Cash"
        End If
        If TransaMade.Text = "ReceiptCash" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            LedgerCombo.Text = "Cash"
        End If
        If TransaMade.Text = "ContraCash" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            PayFromCombo.Text = "Cash"
        End If

        If TransaMade.Text = "PaymentBank" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            PayFromCombo.Text = "Bank"
        End If
        If TransaMade.Text = "ReceiptBank" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            LedgerCombo.Text = "Bank"
        End If
        If TransaMade.Text = "ContraBank" Then
            PayFromCombo.Text = ""
            LedgerCombo.Text = ""
            PayFromCombo.Text = "Bank"
        End If
        PayFromCombo.Focus()

        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        If VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then MenueFrm.VCTypeTemp.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        '=======TO ADD OR BLOCK ROLE&RIGHT CONTROL PRIVILAGE
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"

        ' After the filter, the permission grid's current row carries this user's rights for this
        ' voucher title; column 2 blocks the whole voucher, so the form closes and the timer stops
        ' before any data is loaded.
        If UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlConnection.ClearAllPools()
            Timer1.Enabled = False
            MsgBox("User Permission Blocked")
            Exit Sub
        End If
        ' Each further column switches one button: 6 load, 5 delete, 7 and 8 the two numbered
        ' buttons, 10 attach, 13 bill settle; any value other than Block enables the button.
        If UsrPrmissDataGridView.CurrentRow.Cells(6).Value = "Block" Then
            LoadBtn.Enabled = False
        Else
            LoadBtn.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(5).Value = "Block" Then
            DeleteInv.Enabled = False
        Else
            DeleteInv.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(7).Value = "Block" Then
            Button9.Enabled = False
        Else
            Button9.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(8).Value = "Block" Then
            Button10.Enabled = False
        Else
            Button10.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(10).Value = "Block" Then
            AttachDocBtn.Enabled = False
        Else
            AttachDocBtn.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(13).Value = "Block" Then
            BllSettleBtn.Enabled = False
        Else
            BllSettleBtn.Enabled = True
        End If

        '=========LOADS DATA AUTOMATICALY=========
        LoadBtn_Click(sender, e)

        ' The free-edition check below still runs on this same tick, after the timer is off.
        Timer1.Enabled = False

        '====================TO CHECK FOR FREE VERSION VOUCHER LIMIT PER DAY=================
        Dim SingleCount As String
        Dim SingleDR As SqlDataReader
        Dim LedgerCount As String
        If MdiMainFrm.PermissionLBL.Text = "Free" Then

            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If cndcon.State = ConnectionState.Open Then cndcon.Close()
            cndcon.Open()
            If cndcon.State = ConnectionState.Open Then cndcon.Close()
            cndcon.Open()
            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            ' From and to are the same month/day/year text, so the range covers entries on the
            ' voucher date.
            cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between @FromDate And @ToDate"
            cndcmd.Parameters.AddWithValue("@FromDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.Parameters.AddWithValue("@ToDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.ExecuteNonQuery()
            SingleDR = cndcmd.ExecuteReader
            If SingleDR.Read Then
                SingleCount = SingleDR.Item(0).ToString
            End If
            cndcon.Close()


            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If cndcon.State = ConnectionState.Open Then cndcon.Close()
            cndcon.Open()
            If cndcon.State = ConnectionState.Open Then cndcon.Close()
            cndcon.Open()
            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between @FromDate And @ToDate"
            cndcmd.Parameters.AddWithValue("@FromDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.Parameters.AddWithValue("@ToDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.ExecuteNonQuery()
            Dim LedgerDR As SqlDataReader = cndcmd.ExecuteReader
            If LedgerDR.Read Then
                LedgerCount = LedgerDR.Item(0).ToString
            End If
            cndcon.Close()

            ' For example, 12 single entries and 9 ledger entries give 21, which is over 20 and
            ' closes the form; a total of exactly 20 is still allowed.
            Dim count As String = Val(SingleCount) + Val(LedgerCount)
            If Val(count) > 20 Then
                MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " & VCDate.Text)
                Me.Close()
            End If
        End If
    End Sub

End Class
