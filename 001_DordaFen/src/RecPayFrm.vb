' A receipt or payment voucher entry form. Load fills voucher settings, ledger heads, tax
' categories and user permissions from the main form's connection string, then starts a timer. The
' timer's tick does the rest of the setup once: it works out the voucher number, sets binding
' filters, loads and totals settlement rows, and enables buttons from the user's permission row.
' AddBtn_Click appends a ledger line whose debit or credit side depends on whether
' VoucherTypeLabel1 reads Receipt or Payment. SaveBtn2_Click runs a daily count limit, a tax and
' party check and a creation permission check before it shows the save panel.
Imports System.Data.SqlClient

Partial Public Class RecPayFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn208 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingProjectRef As DataGridViewTextBoxColumn
    Friend WithEvents LedTAXCatShortNo As DataGridViewTextBoxColumn
    Friend WithEvents LedSinEmployee As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn181 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn182 As DataGridViewTextBoxColumn
    Friend WithEvents SetleVCDate As DataGridViewTextBoxColumn
    Friend WithEvents VCActivity As Button

    ''' <summary>
    ''' Every adapter takes its connection string from MdiMainFrm before it fills. The UsrPrmiss
    ''' fill must finish before the timer tick reads DataGridView3 for permissions.
    ''' </summary>
    Private Sub RecPayFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        TaxCategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)

        ' The voucher and posting dates take the main form's transaction date only in "Login Date"
        ' mode. Otherwise they keep their control defaults.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            VCDate.Value = MdiMainFrm.TransactionsDate.Value
            PostingDate.Value = MdiMainFrm.TransactionsDate.Value
        End If
        ItemSearchModeComboBox.Text = "Search By Name"
        ' The second ledger binding source lists only Employee ledgers.
        LedgerHeadTblBindingSource2.Filter = "LedLedgerType = 'Employee'"
        BackColor = Color.White
        ' The timer's first tick finishes setup and then turns itself off.
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Keeps the stored offset fixed while dragging. With mousex 30, a cursor at X 200 puts Left at
    ''' 170.
    ''' </summary>
    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If

    End Sub
    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner so the form can be dragged by its
    ''' title. Example: Left 100 and cursor X 130 give mousex 30.
    ''' </summary>
    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()

    End Sub


    ''' <summary>
    ''' A ledger must have been searched or selected first. An empty SearchText2 adds nothing.
    ''' </summary>
    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        If SearchText2.Text = "" Then
            MsgBox("Please Select A Leadger")
        Else
            ' All the cell writes below go through CurrentRow, so they rely on the row from AddNew
            ' being current at this point.
            RebuildRows(LedgerVoucherTBLDataGridView)
            SelectNewRow(LedgerVoucherTBLDataGridView, LedgerVoucherTBLBindingSource.AddNew())


            LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value = TittleHead.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value = VcNoTxt.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
            ' Numbers every row 1, 2, 3 and so on in column 7, then sorts ascending on that column
            ' so the grid order matches the numbering.
            Dim h As Integer = 0
            For h = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                LedgerVoucherTBLDataGridView.Rows(h).Cells(7).Value = h + 1
            Next
            LedgerVoucherTBLDataGridView.Sort(LedgerVoucherTBLDataGridView.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
            ' For a Receipt, the selected ledger's id goes to column 8 and its cells 4 and 5 go to
            ' columns 10 and 11. A Payment mirrors this into columns 9, 19 and 20. Any other type
            ' leaves these cells unset.
            If VoucherTypeLabel1.Text = "Receipt" Then
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = ""
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = "Being "
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = ""
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = ""
            End If
            If VoucherTypeLabel1.Text = "Payment" Then
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = ""
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = ""
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = ""
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = "Being "
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(19).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
                LedgerVoucherTBLDataGridView.CurrentRow.Cells(20).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            End If
            ' The four amount columns, 13 to 16, start at "0" so later totals have a number to
            ' work with.
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = MdiMainFrm.UserLBL.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value = ChqNoTxt.Text
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = "0"
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value = "0"
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = "0"
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = "0"
            ' Hides the lookup grid and puts the cursor on the narration cell, which is prefilled
            ' with "Being ".
            LedgerHeadTblDataGridView.Visible = False
            LedgerVoucherTBLDataGridView.Focus()

            LedgerVoucherTBLDataGridView.CurrentCell = LedgerVoucherTBLDataGridView.CurrentRow.Cells(12)
            ' The hidden ledger grid keeps its current row, so its name cell can still be read
            ' here. SearchText2 is then cleared, so the next add needs a new selection.
            SupOrCus.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
            SearchText2.Text = ""
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        VcNote.Text = "Branch : " & MdiMainFrm.branchlbl.Text

        ' With no preset number, the next number is the stored LastINVNo for this voucher and
        ' branch plus one. "41" gives 42. If no row is found, Val gives 0 and the number becomes
        ' 1.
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
            Dim DR23 As SqlDataReader = cmd23.ExecuteReader
            Dim temp23 As String

            If DR23.Read Then
                temp23 = DR23.Item(0).ToString
            End If
            con23.Close()
            VcNoTxt.Text = Val(temp23) + 1
        End If
        ' A non-empty TempVcno always overrides the computed number.
        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text
        End If
        ' Narrows voucher settings to this voucher and branch. Cell 1 of that row holds the
        ' voucher type, which drives the tax filter and is passed to MenueFrm.
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TittleHead.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Then
            TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'Payment'"
        End If
        ' For these two types, one ledger grid lists accounts other than cash or bank and the
        ' other lists only cash or bank accounts.
        If VoucherTypeLabel1.Text = "Payment" Or VoucherTypeLabel1.Text = "Receipt" Then
            LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'"
            LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'"
        End If

        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        MenueFrm.VCTypeTemp.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
        ' If the settlement query fails, control jumps to L0. DataGridView2 then keeps whatever it
        ' held before, and the total below is still worked out from it.
        On Error GoTo L0

        con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con6.State = ConnectionState.Open Then
            con6.Close()
        End If
        con6.Open()
        cmd6 = con6.CreateCommand
        cmd6.CommandType = CommandType.Text
        ' Loads the settlement rows for this voucher number and branch into DataGridView2 for the
        ' total below.
        cmd6.CommandText = "SELECT * FROM BVSettle where MasterVoucher = @MasterVoucher and MasterVCNo = @MasterVCNo and Branch = @Branch"
        cmd6.Parameters.AddWithValue("@MasterVoucher", TittleHead.Text)
        cmd6.Parameters.AddWithValue("@MasterVCNo", VcNoTxt.Text)
        cmd6.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd6.ExecuteNonQuery()
        Dim DT6 As New DataTable
        Dim SDA6 As New SqlDataAdapter(cmd6)
        SDA6.Fill(DT6)
        DataGridView2.DataSource = DT6

        con6.Close()
L0:
        If con6.State = ConnectionState.Open Then
            con6.Close()
        End If
        ' Adds up column 5 of the settlement rows through VB's implicit conversions. Rows of 100
        ' and 50.5 give 150.5.
        Dim Gvttlalpha As String
        Gvttlalpha = 0

        Dim i1 As Integer
        For i1 = 0 To DataGridView2.RowCount - 1 Step +1
            Gvttlalpha = Gvttlalpha + DataGridView2.Rows(i1).Cells(5).Value
        Next

        Label3.Text = Gvttlalpha
        ' Formats the total with the company's format string, then strips thousands separators.
        ' With "N2", 1234.5 becomes "1,234.50" and then "1234.50".
        Dim uu As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Label3.Text = String.Format(uu, CDbl(Label3.Text))
        Label3.Text = Label3.Text.Replace(",", String.Empty)


        ' Picks the permission row for this user and voucher. Block in cell 2 closes the form
        ' outright. Cells 6, 5, 7, 8, 10 and 13 each disable one button when they read Block.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"
        If DataGridView3.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlConnection.ClearAllPools()
            Timer1.Enabled = False
            MsgBox("User Permission Blocked")
            Exit Sub
        End If
        If DataGridView3.CurrentRow.Cells(6).Value = "Block" Then
            LoadBtn.Enabled = False
        Else
            LoadBtn.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(5).Value = "Block" Then
            DeleteInv.Enabled = False
        Else
            DeleteInv.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(7).Value = "Block" Then
            Button9.Enabled = False
        Else
            Button9.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(8).Value = "Block" Then
            Button10.Enabled = False
        Else
            Button10.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(10).Value = "Block" Then
            AttachDocBtn.Enabled = False
        Else
            AttachDocBtn.Enabled = True
        End If
        If DataGridView3.CurrentRow.Cells(13).Value = "Block" Then
            BllSettleBtn.Enabled = False
        Else
            BllSettleBtn.Enabled = True
        End If
        ' Shows only the ledger column for the active side: 8 for Receipt, 9 for Payment.
        If VoucherTypeLabel1.Text = "Receipt" Then
            LedgerVoucherTBLDataGridView.Columns(8).Visible = True
            LedgerVoucherTBLDataGridView.Columns(9).Visible = False
        End If
        If VoucherTypeLabel1.Text = "Payment" Then
            LedgerVoucherTBLDataGridView.Columns(8).Visible = False
            LedgerVoucherTBLDataGridView.Columns(9).Visible = True
        End If
        If ProjectDashboard.Visible = True Then
            ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
        End If
        SearchText2.Focus()
        ' Calls LoadBtn_Click and then stops the timer, so this setup runs once per form load.
        LoadBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' In "Free" mode, counts the rows dated VCDate in TransactionSingleTBL and
        ' LedgerVoucherTBL, using the same date at both ends of BETWEEN, and adds the two counts.
        ' 12 + 9 = 21 exceeds 20 and stops the save, while exactly 20 is allowed.
        If MdiMainFrm.PermissionLBL.Text = "Free" Then
            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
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
            cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between '" & VCDate.Value.ToString("MM/dd/yyyy") & "' And '" & VCDate.Value.ToString("MM/dd/yyyy") & "'"
            cndcmd.ExecuteNonQuery()
            Dim DRR As SqlDataReader = cndcmd.ExecuteReader
            Dim daytemp As String
            If DRR.Read Then
                daytemp = DRR.Item(0).ToString
            End If
            cndcon.Close()

            cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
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
            cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between '" & VCDate.Value.ToString("MM/dd/yyyy") & "' And '" & VCDate.Value.ToString("MM/dd/yyyy") & "'"
            cndcmd.ExecuteNonQuery()
            Dim DRV As SqlDataReader = cndcmd.ExecuteReader
            Dim daytemp2 As String

            If DRV.Read Then
                daytemp2 = DRV.Item(0).ToString
            End If
            cndcon.Close()

            Dim totaldaycounter As String

            totaldaycounter = Val(daytemp) + Val(daytemp2)
            If Val(totaldaycounter) > 20 Then
                MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " & VCDate.Text)
                Exit Sub
            End If

        End If

        'tax Check !!!!!!!!!!!!!!!!
        If Val(TaxTotal.Text) <> 0 And PartyMain.Text = "" Then
            MsgBox("There is TAX, Please select party")
            Panel4.Visible = True
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Then
                TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'Payment'"
                ComboBox1.Text = "Standard Rated Domestic"
            End If
        Else
            ' The creation block applies only when Alter is unchecked, so existing vouchers can
            ' still be edited.
            UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"
            If DataGridView3.CurrentRow.Cells(3).Value = "Block" And Alter.Checked = False Then
                MsgBox("User Permission Blocked For New Creation")
            Else
                ' GroupBox2 is opened only after both checks pass. The project reference is taken
                ' again in case the dashboard changed since load.
                GroupBox2.Visible = True
                If ProjectDashboard.Visible = True Then
                    ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
                End If
            End If
        End If


        ' The admin message dialog appears whenever the main form holds a positive wait time. It
        ' is modal and shows after either branch above, including after the tax prompt.
        If Val(MdiMainFrm.distseclbl.Text) > 0 Then
            AdminMsgFrm.msglbl.Text = MdiMainFrm.msglbl.Text
            AdminMsgFrm.WaitSec.Text = MdiMainFrm.distseclbl.Text
            AdminMsgFrm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Runs on every activation. It stretches the background shape over the whole form and
    ''' reapplies the company number format to the amount columns and the settlement column, so a
    ''' format change in the main form shows up the next time this form gets focus.
    ''' </summary>
    Private Sub RecPayFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        With RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With

        Dim dd As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        LedgerVoucherTBLDataGridView.Columns(13).DefaultCellStyle.Format = dd
        LedgerVoucherTBLDataGridView.Columns(14).DefaultCellStyle.Format = dd
        LedgerVoucherTBLDataGridView.Columns(15).DefaultCellStyle.Format = dd
        LedgerVoucherTBLDataGridView.Columns(16).DefaultCellStyle.Format = dd
        DataGridView2.Columns(5).DefaultCellStyle.Format = dd
    End Sub

End Class
