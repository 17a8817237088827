' Drives an order processing screen: it loads sales order headers for the current branch into the
' shared DordaFenDBDataSet, narrows them with BindingSource filters built from area, party, status
' and date controls, and loads the selected order's lines into a second grid. Before each fill,
' the table adapter's connection string is copied from Form1.DTConText, and the branch always
' comes from MdiMainFrm.branchlbl, so both of those forms must be populated first. The line grid
' only fills after a header cell is entered, so a header list must be loaded first. Panel3
' switches between a wide layout (1216) for the report tabs or order panel and a narrow one (111)
' that exposes the grids. A customer search box filters the ledger list.
Imports System.Runtime.InteropServices.ComTypes
Imports Microsoft.Reporting.WinForms

Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole client area, anchored at the form's top-left
    ''' corner, so it keeps matching the form's current size each time this runs.
    ''' </summary>
    Private Sub ImportingFrm_Activated(sender As Object, e As EventArgs)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Index 0 is taken on every pass because disposing a child control removes it from
        ' Me.Controls, so the count shrinks until the loop ends; only then is the form closed.
        Do While Me.Controls.Count > 0
            Me.Controls(0).Dispose()
        Loop
        Me.Controls.Clear()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes the four tool-strip text boxes as the query parameters. Any exception from the fill
    ''' is shown as its message in a box instead of propagating, as in the other tool-strip fill
    ''' handlers.
    ''' </summary>
    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSProcessStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox1.Text, MSParytToolStripTextBox1.Text, MSBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Loads order lines for a voucher name, party and branch typed into the tool strip.
    ''' </summary>
    Private Sub FillByMVoucherNameMPartyMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, MPartyToolStripTextBox1.Text, MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ShowItemsBtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Walks the line grid by moving the binding source position, relying on CurrentRow to follow
    ''' it. eme is RowCount + 1 and the loop runs 1 To eme - 1, so exactly RowCount passes: 3 rows
    ''' gives eme = 4 and passes 1, 2, 3, and 0 rows runs no pass.
    ''' </summary>
    Private Sub SelectAllBtn_Click(sender As Object, e As EventArgs) Handles SelectAllBtn.Click
        Dim eme As Integer = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        For counter As Integer = 1 To Val(eme) - 1
            ' Column 62 is read by position as the line's status. Reordering or adding grid
            ' columns changes which value is read and overwritten here and in the colouring loop
            ' below.
            Dim STatus As String = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
            If STatus <> "Imported" Then
                TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported"
            End If

            TransactionsTBLBindingSource.MoveNext()
        Next


    End Sub

    ''' <summary>
    ''' Opens the wide layout with the report tabs and the four radio buttons that select those
    ''' tabs.
    ''' </summary>
    Private Sub ReportBtn_Click(sender As Object, e As EventArgs) Handles ReportBtn.Click
        Panel3.Width = 1216
        TabControl1.Visible = True
        RadioButton5.Visible = True
        RadioButton6.Visible = True
        RadioButton7.Visible = True
        RadioButton8.Visible = True
    End Sub

    ''' <summary>
    ''' Collapses Panel3 to the narrow layout and hides the order panel.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Panel3.Width = 111
        OrderPnl.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles between the order-taking panel and the report tabs. Panel3 stays at 1216 in both
    ''' branches, and only one of the two views is visible at a time. Focus goes to SearchText2 so
    ''' typing starts filtering customers at once.
    ''' </summary>
    Private Sub OrderTakingBtn_Click(sender As Object, e As EventArgs) Handles OrderTakingBtn.Click
        If OrderPnl.Visible = False Then
            Panel3.Width = 1216
            TabControl1.Visible = False
            RadioButton5.Visible = False
            RadioButton6.Visible = False
            RadioButton7.Visible = False
            RadioButton8.Visible = False
            OrderPnl.Visible = True
            SearchText2.Focus()
        Else
            OrderPnl.Visible = False
            Panel3.Width = 1216
            TabControl1.Visible = True
            RadioButton5.Visible = True
            RadioButton6.Visible = True
            RadioButton7.Visible = True
            RadioButton8.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The connection string is set before the fill so the adapter queries the database named in
    ''' Form1's text box. The fill loads every sales order of the current branch, and the filter
    ''' then hides those whose MSProcessStatus is "Imported".
    ''' </summary>
    Private Sub ShowAllBtn_Click(sender As Object, e As EventArgs) Handles ShowAllBtn.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MdiMainFrm.branchlbl.Text)
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'" & "and MSProcessStatus <>'Imported'"
        TransactionSingleTBLDataGridView.Visible = True
        ' Narrowing Panel3 to 111 exposes the header grid that was just made visible.
        Panel3.Width = 111
    End Sub

    Private Sub FillByMSVoucherTypeMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSBranchToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox2.Text, MSBranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fires on every cell entered in the header grid, so each move within a row refetches that
    ''' order's lines. Cells 1 and 8 of the header row are passed as voucher name and party, with
    ''' the branch from MdiMainFrm.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, TransactionSingleTBLDataGridView.CurrentRow.Cells(8).Value, MdiMainFrm.branchlbl.Text)
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        ' Narrows the fetched lines to the selected header's invoice number (cell 2), voucher name
        ' (cell 1) and branch (cell 4). The fill uses the label's branch while this filter uses
        ' the row's branch, so lines show only when the two agree.
        TransactionsTBLBindingSource.Filter = "MInvNo = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & "'and MVoucherName ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "'and MBranch ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value & "'"
        TransactionsTBLDataGridView1.Visible = True
        ProcessBtn.Enabled = True

        ' Same row walk as SelectAllBtn, with RowCount passes over the filtered lines.
        Dim eme As Integer = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()

        For counter As Integer = 1 To Val(eme) - 1
            Dim STatus As String = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value


            ' Each row is coloured explicitly either way: pink when column 62 reads "Imported",
            ' white otherwise, so rows always reflect their current status.
            If STatus = "Imported" Then
                TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Pink

            Else

                TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White


            End If

            TransactionsTBLBindingSource.MoveNext()
        Next
        ' Entering any header cell unticks CheckBox1 and hides ImportAgainBtn, so those start
        ' fresh for each selected order.
        CheckBox1.Checked = False
        ImportAgainBtn.Visible = False
    End Sub

    ''' <summary>
    ''' Same load and filter as ShowAllBtn plus an area match. Apostrophes in the combo text are
    ''' doubled so the filter literal stays closed; for example, Hill's becomes MSArea ='Hill''s'.
    ''' </summary>
    Private Sub AreaWiseBtn_Click(sender As Object, e As EventArgs) Handles AreaWiseBtn.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MdiMainFrm.branchlbl.Text)
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'" & "and MSProcessStatus <>'Imported'" & "and MSArea ='" & ComboBox1.Text.Replace("'", "''") & "'"
        TransactionSingleTBLDataGridView.Visible = True
        Panel3.Width = 111
    End Sub

    ''' <summary>
    ''' Loads ledger heads of the ledger type typed in the tool strip.
    ''' </summary>
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same as AreaWiseBtn but matches the party name from LedNameComboBox against the MSParyt
    ''' column, again doubling apostrophes.
    ''' </summary>
    Private Sub CustomerWistBtn_Click(sender As Object, e As EventArgs) Handles CustomerWistBtn.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MdiMainFrm.branchlbl.Text)
        TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'" & "and MSProcessStatus <>'Imported'" & "and MSParyt ='" & LedNameComboBox.Text.Replace("'", "''") & "'"
        TransactionSingleTBLDataGridView.Visible = True
        Panel3.Width = 111
    End Sub

    ''' <summary>
    ''' Each of these three check boxes enables its combo box. CustomRptBtn reads the check boxes
    ''' themselves to decide whether that combo's value enters the filter.
    ''' </summary>
    Private Sub StatusCheck_CheckedChanged(sender As Object, e As EventArgs) Handles StatusCheck.CheckedChanged
        If StatusCheck.Checked = True Then
            DeliverdOrNonDeliverdCMB.Enabled = True
        Else
            DeliverdOrNonDeliverdCMB.Enabled = False
        End If
    End Sub

    Private Sub AreaCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AreaCheck.CheckedChanged
        If AreaCheck.Checked = True Then
            AreaCmb.Enabled = True
        Else
            AreaCmb.Enabled = False
        End If
    End Sub

    Private Sub PartyChk_CheckedChanged(sender As Object, e As EventArgs) Handles PartyChk.CheckedChanged
        If PartyChk.Checked = True Then
            PartyCmb.Enabled = True
        Else
            PartyCmb.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills all sales orders of the branch, then picks one filter string from the three check
    ''' boxes. The If blocks are independent, so every one whose condition holds assigns the filter
    ''' and the last such assignment stands. Together they cover all eight combinations of the three
    ''' boxes, so a filter is always set.
    ''' </summary>
    Private Sub CustomRptBtn_Click(sender As Object, e As EventArgs) Handles CustomRptBtn.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MdiMainFrm.branchlbl.Text)
        ' All three boxes ticked: the date range plus an exact status, party and area match. The
        ' status text goes in without apostrophe doubling.
        If StatusCheck.Checked = True And AreaCheck.Checked = True And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"

        End If
        ' No box ticked: only the date range applies. The fill has already limited the rows to
        ' sales orders of the branch.
        If StatusCheck.Checked = False And AreaCheck.Checked = False And PartyChk.Checked = False Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'"
        End If


        ' Only the status box ticked. The date bounds are the pickers' display text inserted as
        ' quoted literals, so the comparison depends on the format the pickers show.
        If StatusCheck.Checked = True And AreaCheck.Checked = False And PartyChk.Checked = False Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'"

        End If

        If StatusCheck.Checked = True And AreaCheck.Checked = True And PartyChk.Checked = False Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"

        End If

        If StatusCheck.Checked = True And AreaCheck.Checked = False And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'"

        End If
        ' Only the area box ticked: the date range plus area, with no status condition.
        If StatusCheck.Checked = False And AreaCheck.Checked = True And PartyChk.Checked = False Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"

        End If
        If StatusCheck.Checked = True And AreaCheck.Checked = True And PartyChk.Checked = False Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"

        End If
        If StatusCheck.Checked = False And AreaCheck.Checked = True And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"
        End If
        ' Only the party box ticked: the date range plus party.
        If StatusCheck.Checked = False And AreaCheck.Checked = False And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'"
        End If
        If StatusCheck.Checked = True And AreaCheck.Checked = False And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSProcessStatus = '" & DeliverdOrNonDeliverdCMB.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'"
        End If
        If StatusCheck.Checked = False And AreaCheck.Checked = True And PartyChk.Checked = True Then
            TransactionSingleTBLBindingSource.Filter = "MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'and MSVoucherType = 'Sales Order'and MSBranch = '" & MdiMainFrm.branchlbl.Text & "'and MSParyt = '" & PartyCmb.Text.Replace("'", "''") & "'and MSArea = '" & AreaCmb.Text.Replace("'", "''") & "'"

        End If


        ' Shows the filtered headers and switches to the narrow layout, as the other list buttons
        ' do.
        TransactionSingleTBLDataGridView.Visible = True
        Panel3.Width = 111
    End Sub

    ''' <summary>
    ''' Each of the four radio buttons maps to one tab, indices 0 to 3. CheckedChanged runs whenever
    ''' Checked changes, including when a button becomes unchecked.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        TabControl1.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' Shows MainTransaction2 as an MDI child of MdiMainFrm, then sets its title label to "Sales
    ''' Order" after Show. A wait cursor is displayed while this happens.
    ''' </summary>
    Private Sub OrderTakingBtn2_Click(sender As Object, e As EventArgs) Handles OrderTakingBtn2.Click
        Cursor = Cursors.WaitCursor
        MainTransaction2.MdiParent = MdiMainFrm
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Sales Order"
        Cursor = Cursors.Default
    End Sub

    Private Sub LedAreaTextBox_TextChanged(sender As Object, e As EventArgs) Handles LedAreaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The search mode combo chooses the column matched with Like '%text%', always limited to
    ''' customers. For example, "Search By Name" with ram gives LedLedgerType = 'Customer'and
    ''' LedName Like '%ram%'. A mode text matching none of the three leaves the filter unchanged,
    ''' and any error raised while setting it jumps to L0, ending the handler with the previous
    ''' filter still in place.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        On Error GoTo L0
        If ItemSearchModeComboBox.Text = "Search By Name" Then

            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'" & "and LedName Like " & "'%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Search By ID" Then

            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'" & "and LedgID Like " & "'%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Search By Mob" Then

            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'" & "and LedMobNo Like " & "'%" & SearchText2.Text & "%'"
        End If

L0:
    End Sub

    ''' <summary>
    ''' Entering a ledger grid cell limits the area-party list to the area shown in LedAreaTextBox,
    ''' with apostrophes doubled. Any error jumps to L0 and leaves that filter as it was.
    ''' </summary>
    Private Sub LedgerHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellEnter
        On Error GoTo L0
        AreaPartyTBLBindingSource.Filter = "PartyAreaName = '" & LedAreaTextBox.Text.Replace("'", "''") & "'"

L0:
    End Sub

    ''' <summary>
    ''' Hides the order panel without changing Panel3's width or showing the report tabs.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        OrderPnl.Visible = False
    End Sub

    ''' <summary>
    ''' Changing the search mode does not refilter by itself. Focus returns to SearchText2 so the
    ''' next edit of the text applies the new mode.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub
End Class
