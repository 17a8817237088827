' Records debit/credit voucher lines in a grid and sets the form up once through a timer tick. The
' tick works out the voucher number, filters the two ledger-head sources by voucher type, and
' presets the Cash or Bank side. It also applies per-user button permissions, loads data, and,
' under the Free permission, closes the form once the day's stored vouchers exceed 20.
' AddBtn_Click checks statement locks and ledger names before it appends a line. It then renumbers
' the lines and refreshes the net total. Both handlers read shared state from MdiMainFrm labels
' for branch, user, voucher type and decimal format.
Imports System.Data.SqlClient
Imports System.Windows.Forms.ComboBox

Partial Public Class JournalAdvFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Its text is copied into cell 17 of each new line, next to the type from
    ''' LedLedgerTypeTextBox1 in cell 16.
    ''' </summary>
    Friend WithEvents LedgerUnderTextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The tick filters this second ledger-head source: non cash/bank for Payment, cash/bank for
    ''' Receipt and Contra.
    ''' </summary>
    Friend WithEvents LedgerHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The tick narrows this to the current voucher name and branch, so that
    ''' VoucherSettingTBLDataGridView's current row describes this voucher.
    ''' </summary>
    Friend WithEvents VoucherSettingTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VcNote As System.Windows.Forms.Label
    ''' <summary>
    ''' This date and the status box below form one lock pair; 15 and 16 form the other, and
    ''' AddBtn_Click checks both.
    ''' </summary>
    Friend WithEvents LedStatementLockDateDateTimePicker1 As DateTimePicker
    Friend WithEvents LedStatementLockStatusTextBox1 As TextBox
    Friend WithEvents LedStatementLockDateDateTimePicker As DateTimePicker
    Friend WithEvents LedStatementLockStatusTextBox As TextBox

    ''' <summary>
    ''' Adds one line only after four gates pass, in this order: neither lock pair blocks the
    ''' posting date, both combos match their resolved ledger names, every required field is filled,
    ''' and the debit and credit sides differ.
    ''' </summary>
    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click

        ' A lock blocks dates on or before the lock date, so a lock on the 10th rejects a posting
        ' dated the 10th and accepts the 11th.
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")
        ElseIf LedStatementLockStatusTextBox1.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker1.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")
        Else

            ' The combo text must equal LedNameTextBox exactly, and any difference paints the
            ' combo pink. The pink colour then acts as the validation flag tested below.
            If (LedNameTextBox.Text) = (PayFromCombo.Text) Then
                PayFromCombo.BackColor = Color.White
            Else
                PayFromCombo.BackColor = Color.LightPink

            End If

            If (LedNameTextBox1.Text) = (LedgerCombo.Text) Then
                LedgerCombo.BackColor = Color.White
            Else
                LedgerCombo.BackColor = Color.LightPink

            End If

            ' This relies on both colour assignments above having run first. A pink combo from an
            ' earlier click is repainted white here once its text matches.
            If PayFromCombo.BackColor = Color.LightPink Or LedgerCombo.BackColor = Color.LightPink Then
                MsgBox("Please Select Proper Ledger")
            Else

                If PayFromCombo.Text = "" Or LedgerCombo.Text = "" Or AmountTxt.Text = "" Or PayFromCombo.Text = LedgerCombo.Text Or DescriptionTxt.Text = "" Then
                    MsgBox("Error , Please verify entry")
                ElseIf PayFromCombo.Text = LedgerCombo.Text Then
                    MsgBox("Error , Dr and Cr are same.")
                Else

                    ' The cell writes below go to CurrentRow, so they reach the new record only
                    ' when that record is current at this point.
                    RebuildRows(LedgerVoucherTBLDataGridView)
                    SelectNewRow(LedgerVoucherTBLDataGridView, LedgerVoucherTBLBindingSource.AddNew())
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = VcNoTxt.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
                    Dim i1 As Integer
                    Dim CreditSum, DecPrs As String
                    ' Column 7 is rewritten as a 1-based serial over every row; three rows get 1,
                    ' 2 and 3. The ascending sort on it then keeps display order equal to entry
                    ' order.
                    For i1 = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                        LedgerVoucherTBLDataGridView.Rows(i1).Cells(7).Value = i1 + 1
                    Next i1

                    LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = PayFromCombo.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerCombo.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = DescriptionTxt.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = AmountTxt.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "InWords Not Generated"
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = MdiMainFrm.UserLBL.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text
                    LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = ChqNoTxt.Text

                    ' Recomputes the total from all rows, including the one just added, instead of
                    ' adding onto the previous figure.
                    CreditSum = 0
                    For i3 As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                        CreditSum += LedgerVoucherTBLDataGridView.Rows(i3).Cells(13).Value
                    Next
                    BillAmountNet.Text = CreditSum

                    ' Builds a composite format from the company decimal setting. If that setting
                    ' holds N2, the pattern is {0:N2} and 1234.5 becomes 1,234.50, and removing
                    ' the comma leaves 1234.50.
                    DecPrs = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
                    BillAmountNet.Text = String.Format(DecPrs, CDbl(BillAmountNet.Text))
                    BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)

                End If

                ' These two fields are cleared whenever the ledger check passed, including after
                ' the "verify entry" message, so the user must retype them.
                DescriptionTxt.Text = ""
                AmountTxt.Text = ""

                VCDate.Focus()

            End If

        End If

        ' Runs after every click, whatever the outcome. Val returns 0 for empty or non-numeric
        ' text, so the admin dialog appears only when the seconds label holds a positive number.
        If Val(MdiMainFrm.distseclbl.Text) > 0 Then
            AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
            AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
            AdminMsgFrm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Performs one-time setup. The timer is switched off at the end, or earlier when the voucher
    ''' is blocked for the user.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        VcNote.Text = "Branch : " & MdiMainFrm.branchlbl.Text

        ' When no VoucherSettingTBL row matches, LastSINo stays Nothing and Val treats it as 0, so
        ' numbering starts at 1; a stored 41 gives 42.
        Dim LastSINo As String
        Dim LastSINoTable As SqlDataReader
        ' An empty TempVcno means a new voucher, which takes the next number for this voucher name
        ' and branch; otherwise the number in TempVcno is reused.
        If TempVcno.Text = "" Then
            con23.ConnectionString = Form1.DTConText.Text
            If con23.State = ConnectionState.Open Then
                con23.Close()
            End If
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VoucherName and VoucherBranch = @VoucherBranch"
            cmd23.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
            cmd23.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd23.ExecuteNonQuery()
            LastSINoTable = cmd23.ExecuteReader()
            If LastSINoTable.Read = True Then
                LastSINo = LastSINoTable.Item(0).ToString
            End If
            con23.Close()
            VcNoTxt.Text = Val(LastSINo) + 1
        End If

        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text
        End If

        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TittleHead.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"

        ' Payment limits the first source to cash/bank ledgers, Receipt puts cash/bank on the
        ' second, and Contra limits both. Journal leaves both filters unchanged.
        If VoucherTypeLabel1.Text = "Payment" Then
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

        ' Payment and Contra preset the PayFromCombo side to Cash or Bank, while Receipt presets
        ' LedgerCombo. Both combos are blanked first so the unset side never keeps stale text.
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

        ' Passes the voucher title and, when a settings row is current, its type to MenueFrm.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        If VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            MenueFrm.VCTypeTemp.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        End If

        ' The permission row is selected by user and voucher title. Cell 2 blocks the whole
        ' voucher, while cells 5 to 13 each enable or disable one button.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"
        If UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            ' Closes the form and stops the timer before the message. Exit Sub skips the load and
            ' the daily count.
            Close()
            SqlConnection.ClearAllPools()
            Timer1.Enabled = False
            MsgBox("User Permission Blocked")
            Exit Sub

        End If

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

        ' The load handler is called directly, so it runs even when the permission above has just
        ' disabled LoadBtn.
        LoadBtn_Click(sender, e)
        VCDate.Focus()
        Timer1.Enabled = False


        Dim TransCountTilltoday, LineItemsTransDateWise As String
        Dim MyReadderserc2 As SqlDataReader
        ' Counts stored rows in both transaction tables dated VCDate, using the same date for both
        ' ends of the range. Unsaved grid lines are not included.
        If MdiMainFrm.PermissionLBL.Text = "Free" Then

            ' The connection is opened, closed if open, and then opened again, so the command
            ' always runs on a freshly opened connection.
            cndcon.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()

            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between @FromDate And @ToDate"
            cndcmd.Parameters.AddWithValue("@FromDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.Parameters.AddWithValue("@ToDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.ExecuteNonQuery()
            MyReadderserc2 = cndcmd.ExecuteReader()
            If MyReadderserc2.Read = True Then
                TransCountTilltoday = MyReadderserc2.Item(0).ToString
            End If
            cndcon.Close()

            'ADVANCE VOUCHERS
            cndcon.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()

            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between @FromDate And @ToDate"
            cndcmd.Parameters.AddWithValue("@FromDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.Parameters.AddWithValue("@ToDate", VCDate.Value.ToString("MM/dd/yyyy"))
            cndcmd.ExecuteNonQuery()
            Dim MyReadderserc3 As SqlDataReader = cndcmd.ExecuteReader()
            If MyReadderserc3.Read = True Then
                LineItemsTransDateWise = MyReadderserc3.Item(0).ToString
            End If
            cndcon.Close()

            ' Val turns a missing count into 0. For example, 12 single transactions plus 9 voucher
            ' lines give 21, which is over the limit and closes the form, while a total of exactly
            ' 20 is allowed.
            Dim TransCountPresent As String = Val(TransCountTilltoday) + Val(LineItemsTransDateWise)

            If Val(TransCountPresent) > 20 Then
                MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " & VCDate.Text)
                Me.Close()
            End If

        End If

    End Sub


End Class
