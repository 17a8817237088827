' Runs the voucher-level actions of a journal voucher form: closing, keyboard shortcuts, printing,
' deleting, removing lines, stepping between voucher numbers, and loading a voucher's lines from
' LedgerVoucherTBL. Loading reads the rows for the voucher number, branch and voucher name into
' the scratch grid DataGridView1. It then clears the bound LedgerVoucherTBLDataGridView, copies
' the rows across, and fills the header fields, total and save permission. Alter.Checked is the
' shared state: LoadBtn sets it when the voucher has lines, and printing, deleting, save blocking
' and the activity links all depend on it. Stepping back or forward changes VcNoTxt, clears Alter
' and enables loadclictimer rather than loading directly. Several actions close the form and then
' call SqlConnection.ClearAllPools.
Imports System.Data.SqlClient
Imports zxing
Imports zxing.common
Imports zxing.aztec
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.IO.Compression
Imports System.Data.OleDb
Imports System.Data.Common
Imports IDAutomation.LinearBarCode

Partial Public Class JournalAdvFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Yes acts. It copies the voucher title into MenueFrm.VouvhrTemp before closing, and No
    ''' and Cancel leave the form open.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Select Case MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                MenueFrm.VouvhrTemp.Text = TittleHead.Text
                Me.Close()
                SqlConnection.ClearAllPools()
            Case MsgBoxResult.Cancel
            Case MsgBoxResult.No
        End Select
    End Sub

    ''' <summary>
    ''' Each test runs independently. Enter moves focus with Tab, except in AmountTxt, where it adds
    ''' the line through AddBtn_Click. Escape goes through the close prompt, Ctrl+Delete deletes the
    ''' voucher, F5 refreshes, and both Alt+Delete and F11 print.
    ''' </summary>
    Private Sub Journalfrm3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter And Not AmountTxt.Focused = True Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If AmountTxt.Focused = True And e.KeyCode = Keys.Enter Then
            AddBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
        ' F6 saves only while SaveBtn2 is enabled, so the permission block and the failed-load
        ' state set in LoadBtn_Click also stop the shortcut.
        If SaveBtn2.Enabled = True Then
            If e.KeyCode = Keys.F6 Then


                SaveBtn2_Click(sender, e)
            End If
        End If
        If e.Control AndAlso e.KeyCode = Keys.Delete Then
            DeleteInv_Click(sender, e)
        End If
        If e.Alt AndAlso e.KeyCode = Keys.Delete Then
            Button9_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            RefreshBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F11 Then
            Button9_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Toggles the options strip; the action handlers below hide it again after they run.
    ''' </summary>
    Private Sub MenuBtn_Click(sender As System.Object, e As System.EventArgs) Handles MenuBtn.Click
        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' VCTemp is set before Show, so the value is already in place when the ledger form opens.
    ''' </summary>
    Private Sub NewHeadBtn_Click(sender As System.Object, e As System.EventArgs) Handles NewHeadBtn.Click
        MdiMainFrm.VCTemp.Text = "Ledgers"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        FormStrip.Visible = False
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        JournalOptionsFrm.MdiParent = MdiMainFrm
        JournalOptionsFrm.Show()
        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Refreshing closes this form, releases pooled connections and re-enables MenueFrm.Timer1.
    ''' </summary>
    Private Sub RefreshBtn_Click(sender As System.Object, e As System.EventArgs) Handles RefreshBtn.Click
        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Printing takes two steps. For a voucher loaded as existing (Alter checked), it first stores
    ''' the current number as LastVcNoB in VoucherSettingTBL for this voucher name and branch. It
    ''' then passes the name and number to JournalPrintFrm, shows it modally, and closes this form
    ''' once the dialog returns.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        If Alter.Checked = True Then
            ' This path builds its connection string from Form1.DTConText, while the other
            ' database calls here use MdiMainFrm.DTConText.
            con15.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con15.State = ConnectionState.Open Then con15.Close()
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
        JournalPrintFrm.ShowDialog()
        Close()


        FormStrip.Visible = False
    End Sub

    ''' <summary>
    ''' Deleting is refused when the grid has no rows or the voucher was not loaded as an existing
    ''' one (Alter unchecked). On Yes, the steps run in order: an activity log row, then the voucher
    ''' lines, then the ledger postings, and finally the form closes.
    ''' </summary>
    Private Sub DeleteInv_Click(sender As System.Object, e As System.EventArgs) Handles DeleteInv.Click

        If LedgerVoucherTBLDataGridView.RowCount = "0" Or Alter.Checked = False Then
            MsgBox("Cant Delete Empty Voucher.")
        Else
            Select Case MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")
                Case MsgBoxResult.Yes
                    ' Stamps the main form's date and time pickers with the current moment, so
                    ' their Text gives the "date - time" string logged below.
                    MdiMainFrm.MainDate.Value = DateTime.Now
                    MdiMainFrm.MainTime.Value = DateTime.Now
                    Dim AMCMD As New SqlClient.SqlCommand("insert into ActivityMonitor2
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
                    ' AMDate records the voucher's own date, while AMDateTime records when the
                    ' deletion happened.
                    AMCMD.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value
                    AMCMD.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MdiMainFrm.MainDate.Text + " - " + MdiMainFrm.MainTime.Text
                    AMCMD.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                    AMCMD.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                    AMCMD.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete"
                    AMCMD.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
                    ' The voucher type is read from column 1 of the current row in
                    ' VoucherSettingTBLDataGridView, so that grid must have a current row.
                    AMCMD.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    AMCMD.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text
                    AMCMD.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text
                    AMCMD.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Total Amount : " + BillAmountNet.Text

                    If connectionAM.State = ConnectionState.Open Then connectionAM.Close()
                    connectionAM.Open()

                    ' One inserted log row is expected. Any other count only shows "Error", and
                    ' the deletes below still run.
                    Dim executeScopeAM As Integer = AMCMD.ExecuteNonQuery()
                    If executeScopeAM = 1 Then

                    Else
                        MsgBox("Error")
                    End If
                    connectionAM.Close()
                    ' Removes the voucher's lines using the same number, branch and name key that
                    ' LoadBtn_Click reads them with.
                    con2.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                    If con2.State = ConnectionState.Open Then con2.Close()
                    con2.Open()
                    cmd2 = con2.CreateCommand
                    cmd2.CommandType = CommandType.Text
                    cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VoucherNo and LedSinBranch = @Branch and LedSinVoucherName = @VoucherName"
                    cmd2.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
                    cmd2.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    cmd2.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                    cmd2.ExecuteNonQuery()
                    con2.Close()

                    ' Removes the matching postings from LedgerMainTBL. This runs on its own
                    ' connection after the line delete has finished.
                    con3.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
                    If con3.State = ConnectionState.Open Then con3.Close()
                    con3.Open()
                    cmd3 = con3.CreateCommand
                    cmd3.CommandType = CommandType.Text
                    cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VoucherNo and LedBranch = @Branch and LedVoucherName = @VoucherName"
                    cmd3.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
                    cmd3.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                    cmd3.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
                    cmd3.ExecuteNonQuery()
                    con3.Close()
                    Me.Close()
                    SqlConnection.ClearAllPools()
                Case MsgBoxResult.Cancel
                Case MsgBoxResult.No
            End Select
        End If
    End Sub

    Private Sub RemoveSelectedBtn_Click(sender As System.Object, e As System.EventArgs) Handles RemoveSelectedBtn.Click
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            MsgBox("Cant Rermove without entries.")
        Else
            LedgerVoucherTBLBindingSource.RemoveCurrent()


            Dim i As Integer = 0
            For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                LedgerVoucherTBLDataGridView.Rows(i).Cells(7).Value = i + 1

            Next

            Dim Vtot As String
            Vtot = 0

            For TotRow As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                Vtot = Vtot + LedgerVoucherTBLDataGridView.Rows(TotRow).Cells(13).Value

            Next
            BillAmountNet.Text = Vtot
            ' The format pattern comes from the company decimal setting. With "N2", 1234.5 becomes
            ' "1,234.50", and the Replace below turns it into "1234.50".
            Dim valueFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            BillAmountNet.Text = String.Format(valueFormat, CDbl(BillAmountNet.Text))
            ' Strips the group separators so BillAmountNet holds plain digits.
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)


        End If
        FormStrip.Visible = False

    End Sub

    Private Sub AttachDocBtn_Click(sender As System.Object, e As System.EventArgs) Handles AttachDocBtn.Click
        AttachDocFrm.MdiParent = MdiMainFrm
        AttachDocFrm.HeadTxt.Text = "Transactions"
        AttachDocFrm.DocNameTxt.Text = TittleHead.Text
        AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text
        AttachDocFrm.Show()
        FormStrip.Visible = False
    End Sub

    Private Sub BllSettleBtn_Click(sender As System.Object, e As System.EventArgs) Handles BllSettleBtn.Click
    End Sub

    Private Sub MoveBackBtn_Click(sender As System.Object, e As System.EventArgs) Handles MoveBackBtn.Click
        ' Val reads the leading number, so "12" becomes 11; text that is not numeric reads as 0
        ' and steps back to -1.
        VcNoTxt.Text = Val(VcNoTxt.Text) - 1
        ' Clearing Alter treats the new number as not yet loaded until the timer-driven load
        ' decides again from the rows it finds.
        Alter.Checked = False
        loadclictimer.Enabled = True
    End Sub

    Private Sub MoveForwordBtn_Click(sender As System.Object, e As System.EventArgs) Handles MoveForwordBtn.Click
        ' Same as stepping back, but in the other direction: "12" becomes 13.
        VcNoTxt.Text = Val(VcNoTxt.Text) + 1
        Alter.Checked = False
        loadclictimer.Enabled = True
    End Sub

    Private Sub LoadBtn_Click(sender As System.Object, e As System.EventArgs) Handles LoadBtn.Click
        Me.Cursor = Cursors.WaitCursor
        Alter.Checked = False


        ' A failed query stops the load and disables saving; each later stage jumps to the next
        ' label on any error, so grid clearing, copying, header fields and totals still run.
        On Error GoTo LoadErr
        ' The SELECT is run once by ExecuteNonQuery and again by the adapter, which fills DT1 for
        ' the scratch grid.
        con1.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
        If con1.State = ConnectionState.Open Then con1.Close()
        con1.Open()
        cmd1 = con1.CreateCommand
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = "SELECT * FROM LedgerVoucherTBL where LedSinVoucherNo = @VoucherNo and LedSinBranch = @Branch and LedSinVoucherName = @VoucherName"
        cmd1.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text)
        cmd1.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd1.Parameters.AddWithValue("@VoucherName", TittleHead.Text)
        cmd1.ExecuteNonQuery()
        Dim DT1 As New DataTable
        Dim SDA1 As New SqlDataAdapter(cmd1)
        SDA1.Fill(DT1)
        DataGridView1.DataSource = DT1
        con1.Close()


L0:
        ' Empties the bound grid before copying. It calls RemoveCurrent and MoveNext RowCount+1
        ' times, and any error here skips to L1.
        On Error GoTo L1

        If Not LedgerVoucherTBLDataGridView.RowCount = "0" Then


            Dim Fvc1 As Integer = LedgerVoucherTBLDataGridView.RowCount + 1
            LedgerVoucherTBLBindingSource.MoveFirst()
            For movvc1 = 1 To Val(Fvc1) Step 1
                LedgerVoucherTBLBindingSource.RemoveCurrent()
                LedgerVoucherTBLBindingSource.MoveNext()

            Next

        End If
L1:
        On Error GoTo L2


        ' Appends one bound row per scratch row and copies 20 columns by index. This relies on the
        ' bound grid being empty, so the new row's index equals invoicedetailsR. It also relies on
        ' the SELECT * column order matching the bound grid's columns.
        Dim invoicedetailsR As Integer = 0
        For invoicedetailsR = 0 To DataGridView1.RowCount - 1 Step +1


            LedgerVoucherTBLBindingSource.AddNew()
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(0).Value = DataGridView1.Rows(invoicedetailsR).Cells(0).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(1).Value = DataGridView1.Rows(invoicedetailsR).Cells(1).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(2).Value = DataGridView1.Rows(invoicedetailsR).Cells(2).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(3).Value = DataGridView1.Rows(invoicedetailsR).Cells(3).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(4).Value = DataGridView1.Rows(invoicedetailsR).Cells(4).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(5).Value = DataGridView1.Rows(invoicedetailsR).Cells(5).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(6).Value = DataGridView1.Rows(invoicedetailsR).Cells(6).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(7).Value = DataGridView1.Rows(invoicedetailsR).Cells(7).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(8).Value = DataGridView1.Rows(invoicedetailsR).Cells(8).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(9).Value = DataGridView1.Rows(invoicedetailsR).Cells(9).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(10).Value = DataGridView1.Rows(invoicedetailsR).Cells(10).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(11).Value = DataGridView1.Rows(invoicedetailsR).Cells(11).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(12).Value = DataGridView1.Rows(invoicedetailsR).Cells(12).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(13).Value = DataGridView1.Rows(invoicedetailsR).Cells(13).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(14).Value = DataGridView1.Rows(invoicedetailsR).Cells(14).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(15).Value = DataGridView1.Rows(invoicedetailsR).Cells(15).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(16).Value = DataGridView1.Rows(invoicedetailsR).Cells(16).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(17).Value = DataGridView1.Rows(invoicedetailsR).Cells(17).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(18).Value = DataGridView1.Rows(invoicedetailsR).Cells(18).Value
            LedgerVoucherTBLDataGridView.Rows(invoicedetailsR).Cells(19).Value = DataGridView1.Rows(invoicedetailsR).Cells(19).Value


        Next
L2:
        On Error GoTo L3

        Dim VVN As String


        ' The header is taken from the current row: column 5 is the voucher date, 6 the posting
        ' date, 18 the cheque number and 19 goes to ComboBox2.
        If Not LedgerVoucherTBLDataGridView.RowCount = "0" Then

            VCDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
            PostingDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
            ComboBox2.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value
            VVN = DataGridView1.CurrentRow.Cells(4).Value

        End If
L3:
        ' Any loaded row marks the voucher as existing; an empty result leaves a new voucher under
        ' that number.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            Alter.Checked = False
        Else
            Alter.Checked = True
        End If

        ' Sums column 13 with Val. For example, rows of 100 and 50.25 give 150.25, which is then
        ' formatted and stripped of separators as in RemoveSelectedBtn_Click.
        Dim tal As String = 0
        For i = 0 To LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
            tal = tal + Val(LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value())
        Next

        BillAmountNet.Text = tal
        Dim valueFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BillAmountNet.Text = String.Format(valueFormat, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)


        ' Narrows the permissions to this user and voucher name; the check below reads column 4 of
        ' the matching row.
        UsrPrmissBindingSource.Filter() = "PerUserName = '" + MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + TittleHead.Text + "'"

        ' "Block" disables saving only for existing vouchers, so a blocked user can still save a
        ' new voucher.
        If UsrPrmissDataGridView.CurrentRow.Cells(4).Value = "Block" And Alter.Checked = True Then
            SaveBtn2.Enabled = False
        Else
            SaveBtn2.Enabled = True
        End If


        ' The activity controls appear only when an existing voucher is loaded.
        If Alter.Checked = True Then
            VCActivity.Visible = True
            LinkLabel4.Visible = True
        Else
            VCActivity.Visible = False
            LinkLabel4.Visible = False
        End If

        Me.Cursor = Cursors.Default
        Exit Sub
LoadErr:
        ' The timers that call this load are stopped first, so the message does not repeat.
        loadclictimer.Enabled = False
        Timer1.Enabled = False
        ' Disabling SaveBtn2 also disables the F6 shortcut, which checks the same flag.
        SaveBtn2.Enabled = False
        Me.Cursor = Cursors.Default
        MsgBox("Voucher could not be loaded: " + Err.Description)
    End Sub

    Private Sub VCDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles VCDate.ValueChanged

    End Sub

    Private Sub VCDate_LostFocus(sender As System.Object, e As System.EventArgs) Handles VCDate.LostFocus
        ' Copies the voucher date into the posting date whenever the date control loses focus; a
        ' posting date changed afterwards stays until the next time.
        PostingDate.Text = VCDate.Text
    End Sub

    Private Sub Journalfrm3_Closed(sender As System.Object, e As System.EventArgs) Handles Me.Closed
        ' Clears TempVcno on every close, which the print path also does before closing.
        TempVcno.Text = ""
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub JournalAdvFrm_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        ' Stretches RectangleShape2 over the whole form each time it is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Dim mDesStr As String
        ' Reapplies the company decimal format to amount column 13, so a changed setting shows
        ' when the user returns to this form.
        mDesStr = MdiMainFrm.ComDesimalPlsTextBox.Text
        LedgerVoucherTBLDataGridView.Columns(13).DefaultCellStyle.Format = mDesStr

    End Sub
    ''' <summary>
    ''' Computes the balance of the PayFromCombo ledger. It fills LedgerMainTBL by ledger name, then
    ''' filters by the date range, name and branch, doubling quotes in the name for the filter
    ''' literal. Debits (column 1) minus credits (column 2) go to Button13; for example, debits 500
    ''' and 200 with a credit of 300 give 400.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PayFromCombo.Text)
        LedgerMainTBLBindingSource.Filter() = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedLedgerName ='" + PayFromCombo.Text.Replace("'", "''") + "'and LedBranch ='" + MdiMainFrm.branchlbl.Text + "'"
        Dim tal11 As String
        tal11 = 0
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            tal11 = tal11 + LedgerMainTBLDataGridView1.Rows(i).Cells(1).Value
        Next
        Dim TotDeb01 As String = tal11


        Dim tal0 As String
        tal0 = 0
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            tal0 = tal0 + LedgerMainTBLDataGridView1.Rows(i).Cells(2).Value
        Next
        Dim TotCre01 As String = tal0
        Button13.Text = CDbl(TotDeb01) - CDbl(TotCre01)


        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same balance calculation as Button12_Click, but for LedgerCombo; both write to Button13, so
    ''' it shows the ledger last clicked.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Me.Cursor = Cursors.WaitCursor
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, LedgerCombo.Text)
        LedgerMainTBLBindingSource.Filter() = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedLedgerName ='" + LedgerCombo.Text.Replace("'", "''") + "'and LedBranch ='" + MdiMainFrm.branchlbl.Text + "'"
        Dim tal11 As String
        tal11 = 0
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            tal11 = tal11 + LedgerMainTBLDataGridView1.Rows(i).Cells(1).Value
        Next
        Dim TotDeb01 As String = tal11


        Dim tal0 As String
        tal0 = 0
        For i = 0 To LedgerMainTBLDataGridView1.RowCount - 1 Step +1
            tal0 = tal0 + LedgerMainTBLDataGridView1.Rows(i).Cells(2).Value
        Next
        Dim TotCre01 As String = tal0
        Button13.Text = CDbl(TotDeb01) - CDbl(TotCre01)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sends the current line to JournalEditFrm: dates from columns 5 and 6, cheque number 18,
    ''' pay-from 8, ledger 9, description 12 and amount 13.
    ''' </summary>
    Private Sub LedgerVoucherTBLDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles LedgerVoucherTBLDataGridView.DoubleClick
        If LedgerVoucherTBLDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        JournalEditFrm.MdiParent = MdiMainFrm
        JournalEditFrm.Show()
        ' Show runs first, so these values replace anything the edit form sets while loading.
        JournalEditFrm.VCDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
        JournalEditFrm.PostingDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
        JournalEditFrm.ChqNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value
        JournalEditFrm.PayFromCombo.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
        JournalEditFrm.LedgerCombo.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
        JournalEditFrm.DescriptionTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value
        JournalEditFrm.AmountTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value

    End Sub


    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub TittleHead_Click(sender As Object, e As System.EventArgs) Handles TittleHead.Click

    End Sub

    ''' <summary>
    ''' Behaves like RefreshBtn_Click: it closes the form, clears the pools and re-enables
    ''' MenueFrm.Timer1.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.Close()
        SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True

    End Sub


End Class
