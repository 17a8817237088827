' Loads a stored receipt or payment voucher into the form, keeps its line totals in step while
' lines are edited, and drives ledger search and keyboard navigation. LoadBtn_Click queries the
' voucher's lines into DataGridView1, clears the editable grid, and copies each row across,
' reordering columns. It then fills the header fields from the current line, totals the lines, and
' reads the linked settlement rows into DataGridView2. CellEnter stores the active column index in
' CellNoTxt, and CellEndEdit and KeyDown read that value to decide what to recalculate or where
' focus goes next. The voucher is keyed by VcNoTxt, TittleHead and the branch label on MdiMainFrm.
Imports System
Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.Math
Partial Public Class RecPayFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each section has its own On Error target, so a failure in grid copying or header filling
    ''' skips to the next section instead of ending the load. Only the two database reads jump to
    ''' LoadErr. Alter.Checked is cleared first and is set again only once loaded lines are found.
    ''' </summary>
    Private Sub LoadBtn_Click(sender As Object, e As EventArgs) Handles LoadBtn.Click

        Cursor = Cursors.WaitCursor
        Alter.Checked = False
        'alter voucher pop

        'load exiting data to gridview
        ' A failed query stops the load and disables saving, so the previous voucher's lines are
        ' not taken over under this number.
        On Error GoTo LoadErr
        ' The connection string is rebuilt from MdiMainFrm on every load. An already open
        ' connection is closed first, so Open does not fail on a connection left open earlier.
        con1.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con1.State = ConnectionState.Open Then
            con1.Close()
        End If
        con1.Open()
        cmd1 = con1.CreateCommand
        cmd1.CommandType = CommandType.Text
        ' The voucher is matched on number, branch and voucher name together, so the same number
        ' can exist under another branch or another voucher type.
        cmd1.CommandText = "SELECT * FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
        cmd1.Parameters.AddWithValue("@VcNo", VcNoTxt.Text)
        cmd1.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd1.Parameters.AddWithValue("@VcName", TittleHead.Text)
        cmd1.ExecuteNonQuery()
        Dim DT As New DataTable()
        Dim SDA As New SqlDataAdapter(cmd1)
        ' The adapter runs the same command again to fill DT. DataGridView1 is the raw copy of the
        ' stored rows that the loop below reads from.
        SDA.Fill(DT)
        DataGridView1.DataSource = DT
        con1.Close()
L0:
        'power voucher part

        On Error GoTo L1
        ' Runs once for each row counted before the loop, removing the current row and moving on,
        ' so earlier lines are cleared out before the loaded ones are added.
        If LedgerVoucherTBLDataGridView.RowCount <> "0" Then
            Dim z As Integer
            z = LedgerVoucherTBLDataGridView.RowCount + 1
            LedgerVoucherTBLBindingSource.MoveFirst()
            For q As Integer = 1 To Val(z) - 1
                LedgerVoucherTBLBindingSource.RemoveCurrent()
                LedgerVoucherTBLBindingSource.MoveNext()
            Next
        End If
L1:
        ' X and l advance together, so X is the index of the row AddNew just created. The copy
        ' relies on the grid showing that new row at index X.
        On Error GoTo L2
        Dim X As Integer
        Dim l As Integer
        X = 0
        For l = 0 To DataGridView1.RowCount - 1
            LedgerVoucherTBLBindingSource.AddNew()
            LedgerVoucherTBLDataGridView.Rows(X).Cells(0).Value = DataGridView1.Rows(X).Cells(0).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(1).Value = DataGridView1.Rows(X).Cells(1).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(2).Value = DataGridView1.Rows(X).Cells(2).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(3).Value = DataGridView1.Rows(X).Cells(3).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(4).Value = DataGridView1.Rows(X).Cells(4).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(5).Value = DataGridView1.Rows(X).Cells(5).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(6).Value = DataGridView1.Rows(X).Cells(6).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(7).Value = DataGridView1.Rows(X).Cells(7).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(8).Value = DataGridView1.Rows(X).Cells(8).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(9).Value = DataGridView1.Rows(X).Cells(9).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(10).Value = DataGridView1.Rows(X).Cells(10).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(11).Value = DataGridView1.Rows(X).Cells(11).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(12).Value = DataGridView1.Rows(X).Cells(12).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(13).Value = DataGridView1.Rows(X).Cells(21).Value ' AmountMinusGST
            LedgerVoucherTBLDataGridView.Rows(X).Cells(14).Value = DataGridView1.Rows(X).Cells(22).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(15).Value = DataGridView1.Rows(X).Cells(23).Value
            ' The stored layout and the grid layout differ from column 13 onward. Source columns
            ' 13 to 20 go to grid columns 16 to 23, and source columns 21 to 23 go to grid columns
            ' 13 to 15. Columns 0 to 12 and 24 to 26 keep their index.
            LedgerVoucherTBLDataGridView.Rows(X).Cells(16).Value = DataGridView1.Rows(X).Cells(13).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(17).Value = DataGridView1.Rows(X).Cells(14).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(18).Value = DataGridView1.Rows(X).Cells(15).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(19).Value = DataGridView1.Rows(X).Cells(16).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(20).Value = DataGridView1.Rows(X).Cells(17).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(21).Value = DataGridView1.Rows(X).Cells(18).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(22).Value = DataGridView1.Rows(X).Cells(19).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(23).Value = DataGridView1.Rows(X).Cells(20).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(24).Value = DataGridView1.Rows(X).Cells(24).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(25).Value = DataGridView1.Rows(X).Cells(25).Value
            LedgerVoucherTBLDataGridView.Rows(X).Cells(26).Value = DataGridView1.Rows(X).Cells(26).Value
            X = X + 1
        Next
L2:

        ' For payment vouchers the tax category list is narrowed to payment categories. For other
        ' types the existing filter is left as it is.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Then
            TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'Payment'"
        End If
        On Error GoTo L3
        Dim VoucherType As String
        If LedgerVoucherTBLDataGridView.RowCount <> "0" Then
            ' Header fields come from whichever line is current. The cheque date shares cell 6
            ' with the posting date, and the cheque number shares cell 21 with the reference.
            VCDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value
            PostingDate.Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqDtTXT.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value
            ChqNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
            ReferTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(21).Value
            PartyMain.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(22).Value
            TaxNoTXT.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(23).Value
            ProjectRefLbl.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(24).Value
            ComboBox1.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(25).Value
            ComboBox2.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(26).Value
            ' A receipt takes its account from cell 9 and a payment from cell 8. Any other voucher
            ' type leaves Accounts and AcTxt unchanged.
            If VoucherTypeLabel1.Text = "Receipt" Then
                Accounts.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
                AcTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value
            End If
            If VoucherTypeLabel1.Text = "Payment" Then       'Payment
                Accounts.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
                AcTxt.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value
            End If

            VoucherType = DataGridView1.CurrentRow.Cells(4).Value
        End If
L3:
        ' With no lines the form is treated as a new voucher: Panel3 is shown and the header text
        ' boxes are cleared. With lines it switches to alter mode and hides Panel3.
        If LedgerVoucherTBLDataGridView.RowCount = "0" Then
            Alter.Checked = False
            Panel3.Visible = True
            On Error GoTo L4
            ChqDtTXT.Text = ""
            ReferTxt.Text = ""
            AcTxt.Text = ""
            PartyMain.Text = ""
            TaxNoTXT.Text = ""
        Else
            Alter.Checked = True
            Panel3.Visible = False
        End If
L4:
        'update calc amnt 
        Dim AmountTotal As String
        AmountTotal = 0
        For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            AmountTotal = AmountTotal + (LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value)
        Next
        BillAmountNet.Text = AmountTotal

        Dim format1 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BillAmountNet.Text = String.Format(format1, CDbl(BillAmountNet.Text))
        BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)


        Dim AmountTotal1 As String
        AmountTotal1 = 0
        For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            AmountTotal1 = AmountTotal1 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(15).Value)
        Next
        TaxTotal.Text = AmountTotal1

        Dim format2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        TaxTotal.Text = String.Format(format2, CDbl(TaxTotal.Text))
        TaxTotal.Text = TaxTotal.Text.Replace(",", String.Empty)

        Dim AmountTotal2 As String
        AmountTotal2 = 0
        For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
            AmountTotal2 = AmountTotal2 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value)
        Next
        GrossTot.Text = AmountTotal2

        Dim format3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        GrossTot.Text = String.Format(format3, CDbl(GrossTot.Text))
        GrossTot.Text = GrossTot.Text.Replace(",", String.Empty)

        On Error GoTo LoadErr
        con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If con6.State = ConnectionState.Open Then
            con6.Close()
        End If
        con6.Open()
        cmd6 = con6.CreateCommand
        cmd6.CommandType = CommandType.Text
        ' Reads the settlement rows whose master voucher name, number and branch match this
        ' voucher. Label3 then shows the sum of their column 5.
        cmd6.CommandText = "SELECT * FROM BVSettle where MasterVoucher = @MasterVoucher and MasterVCNo = @MasterVCNo and Branch = @Branch"
        cmd6.Parameters.AddWithValue("@MasterVoucher", TittleHead.Text)
        cmd6.Parameters.AddWithValue("@MasterVCNo", VcNoTxt.Text)
        cmd6.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd6.ExecuteNonQuery()
        Dim DT6 As New DataTable()
        Dim SDA6 As New SqlDataAdapter(cmd6)
        SDA6.Fill(DT6)
        DataGridView2.DataSource = DT6
        con6.Close()
L5:

        Dim AmountTotalInv As String
        AmountTotalInv = 0
        For i As Integer = 0 To DataGridView2.RowCount - 1
            AmountTotalInv = AmountTotalInv + (DataGridView2.Rows(i).Cells(5).Value)
        Next
        Label3.Text = AmountTotalInv
        'totals
        Dim format5 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Label3.Text = String.Format(format5, CDbl(Label3.Text))
        Label3.Text = Label3.Text.Replace(",", String.Empty)

        ' Panel4 is shown when the voucher has tax and hidden when it has none.
        If Val(TaxTotal.Text) <> 0 Then
            Panel4.Visible = True
        Else
            Panel4.Visible = False
        End If

        ' Narrows the permission rows to the signed-in user and this voucher name. The IsNot
        ' Nothing check keeps a user with no matching row from failing here.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'" & "and PVoucher ='" & TittleHead.Text & "'"
        ' Saving is blocked only when an existing voucher is being altered and the permission is
        ' Block. New vouchers stay savable.
        If DataGridView3.CurrentRow IsNot Nothing AndAlso DataGridView3.CurrentRow.Cells(4).Value = "Block" And Alter.Checked Then
            SaveBtn2.Enabled = False
        Else
            SaveBtn2.Enabled = True
        End If


        'if new rec its alter btn vice verse 
        If Alter.Checked Then
            VCActivity.Visible = True
            LinkLabel4.Visible = True
        Else
            VCActivity.Visible = False
            LinkLabel4.Visible = False
        End If
        Cursor = Cursors.Default
        Exit Sub
LoadErr:
        ' The timers that call this load are stopped first, so the message does not repeat. The
        ' voucher counts as not loaded, so neither save nor delete acts on it.
        loadclktimer.Enabled = False
        Timer1.Enabled = False
        Alter.Checked = False
        SaveBtn2.Enabled = False
        Cursor = Cursors.Default
        MsgBox("Voucher could not be loaded: " + Err.Description)
    End Sub

    Private Sub VCDate_ValueChanged(sender As Object, e As EventArgs) Handles VCDate.ValueChanged

    End Sub

    Private Sub VCDate_LostFocus(sender As Object, e As EventArgs) Handles VCDate.LostFocus
        ' Copies the displayed date text, so the posting date follows the voucher date each time
        ' the date picker loses focus.
        PostingDate.Text = VCDate.Text

    End Sub

    Private Sub RecPayFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Clears the temporary voucher number when the form closes, so a later opening does not
        ' pick up a stale value.
        TempVcno.Text = ""


    End Sub

    ''' <summary>
    ''' The ledger list is shown only while there is search text. Any error while building the
    ''' filter skips straight to the end and leaves the previous filter in place.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If SearchText2.Text <> "" Then
            LedgerHeadTblDataGridView.Visible = True
        Else
            LedgerHeadTblDataGridView.Visible = False
        End If
        On Error GoTo L0

        ' Receipts exclude supplier ledgers and payments exclude customer ledgers, and both
        ' exclude cash or bank ledgers. The search mode picks the name, ID or mobile column. A
        ' mode outside the three listed leaves the filter unchanged.
        If VoucherTypeLabel1.Text = "Receipt" Then
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedName Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedgID Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mob" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedMobNo Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
        End If


        If VoucherTypeLabel1.Text = "Payment" Then
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedName Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedgID Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mob" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'" & "and LedAccountSpecific <> 'CashOrBank'" & "and LedMobNo Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"
            End If
        End If
L0:
    End Sub

    ''' <summary>
    ''' Makes user text literal inside a quoted LIKE pattern of a filter expression. Brackets and
    ''' wildcards are wrapped in brackets and single quotes are doubled. For example, 50% becomes
    ''' 50[%] and O'Neil becomes O''Neil. An empty input returns an empty string.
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

    Private Sub LedgerVoucherTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellEnter
        ' Stores the column index as text so that CellEndEdit and KeyDown can tell which column
        ' was being edited.
        CellNoTxt.Text = LedgerVoucherTBLDataGridView.CurrentCell.ColumnIndex
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellEndEdit
        ' Editing the gross amount (13) or the tax rate (14) recomputes that line's tax and net
        ' amount, then all three totals. For example, a gross of 100 at a rate of 18 gives a tax
        ' of 18 and a net of 118.
        If CellNoTxt.Text = "13" Or CellNoTxt.Text = "14" Then
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = (LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value) / 100
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value + LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value

            Dim AmountTotal1 As String
            AmountTotal1 = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal1 = AmountTotal1 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value)
            Next
            BillAmountNet.Text = AmountTotal1

            Dim format7 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            BillAmountNet.Text = String.Format(format7, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)


            Dim AmountTotal0 As String
            AmountTotal0 = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal0 = AmountTotal0 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(15).Value)
            Next
            TaxTotal.Text = AmountTotal0

            Dim format1 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TaxTotal.Text = String.Format(format1, CDbl(TaxTotal.Text))
            TaxTotal.Text = TaxTotal.Text.Replace(",", String.Empty)


            Dim AmountTotal2 As String
            AmountTotal2 = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal2 = AmountTotal2 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value)
            Next
            GrossTot.Text = AmountTotal2

            Dim format3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            GrossTot.Text = String.Format(format3, CDbl(GrossTot.Text))
            GrossTot.Text = GrossTot.Text.Replace(",", String.Empty)
        End If

        ' Editing the net amount (16) works backwards to the gross and tax for the same rate. For
        ' example, a net of 118 at a rate of 18 gives S3 = 118, S4 = 118 / 118 * 100 = 100, and a
        ' tax of 18. Val makes blank cells count as 0.
        If CellNoTxt.Text = "16" Then
            Dim S1 As String
            Dim S2 As String
            Dim S3 As String
            Dim S4 As String
            S1 = LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value
            S2 = LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value
            ' A rate of -100 would make S3 zero, so the division would not give a usable gross.
            S3 = Val(S2) + 100
            S4 = Val(S1) / Val(S3) * 100
            LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = Val(S4)

            LedgerVoucherTBLDataGridView.CurrentRow.Cells(15).Value = (LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value * LedgerVoucherTBLDataGridView.CurrentRow.Cells(14).Value) / 100

            Dim AmountTotal2 As String
            AmountTotal2 = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal2 = AmountTotal2 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(16).Value)
            Next
            BillAmountNet.Text = AmountTotal2

            Dim format3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            BillAmountNet.Text = String.Format(format3, CDbl(BillAmountNet.Text))
            BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)


            Dim AmountTotal1 As String
            AmountTotal1 = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal1 = AmountTotal1 + (LedgerVoucherTBLDataGridView.Rows(i).Cells(15).Value)
            Next
            TaxTotal.Text = AmountTotal1

            Dim format2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            TaxTotal.Text = String.Format(format2, CDbl(TaxTotal.Text))
            TaxTotal.Text = TaxTotal.Text.Replace(",", String.Empty)


            Dim AmountTotal As String
            AmountTotal = 0
            For i As Integer = 0 To LedgerVoucherTBLDataGridView.RowCount - 1
                AmountTotal = AmountTotal + (LedgerVoucherTBLDataGridView.Rows(i).Cells(13).Value)
            Next
            GrossTot.Text = AmountTotal

            Dim format1 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            GrossTot.Text = String.Format(format1, CDbl(GrossTot.Text))
            GrossTot.Text = GrossTot.Text.Replace(",", String.Empty)
        End If
    End Sub

    Private Sub RecPayFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Enter inside the line grid acts as Tab, so editing moves across a line, except in the
        ' net amount column, where Enter sends focus to the ledger search box instead.
        If LedgerHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Enter And LedgerVoucherTBLDataGridView.Focused = True And CellNoTxt.Text <> "16" Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

        ' When the search list is showing results, Enter adds the selected ledger through
        ' AddBtn_Click.
        If LedgerHeadTblDataGridView.Visible = True And LedgerHeadTblDataGridView.RowCount <> "0" And e.KeyCode = Keys.Enter Then
            Me.AddBtn_Click(sender, e)
        End If

        If LedgerHeadTblDataGridView.Visible = False And e.KeyCode = Keys.Enter And LedgerVoucherTBLDataGridView.Focused = True And CellNoTxt.Text = "16" Then
            SearchText2.Focus()
        End If

        ' Ctrl+F jumps to the search box, and the Up and Down arrows move focus to the ledger list
        ' so a result can be picked.
        If e.Control = True AndAlso e.KeyCode = Keys.F Then
            SearchText2.Focus()
        End If
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If
        ' Escape runs the same handler as Button4.
        If e.KeyCode = Keys.Escape Then
            Me.Button4_Click(sender, e)
        End If
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub MOPClosBtn_Click(sender As Object, e As EventArgs) Handles MOPClosBtn.Click
        ' Only hides the group box; its contents are left as they are.
        GroupBox2.Visible = False
    End Sub
End Class
