' Shows a ledger's vouchers in two linked grids. The upper grid is filled from
' TransactionSingleTBL for the ledger named in LedgerName and the current branch, and entering one
' of its cells fills the lower grid from TransactionsTBL with that voucher's rows. The upper grid
' is loaded by Timer1, by TransacBtn, or by ComboBox1, which picks either all vouchers or one
' voucher type. On load the form reads the user's PView value for 'Ledger Tracking' into
' newpermission, and PermissionTimer closes the form when that value is Block. Every query takes
' its connection string from Form1.DTConText and its branch from MdiMainFrm.branchlbl.
Imports System.Data.SqlClient
Public Class LedgerVCTrackingFrm
    ''' <summary>
    ''' Only the load handler uses these, for the permission lookup, and it replaces cmd21 with a
    ''' command created from con21.
    ''' </summary>
    Dim con21 As New SqlConnection()
    Dim cmd21 As New SqlCommand()
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner for that drag.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Subtracting the stored offset keeps the same point of the form under the cursor. With an
        ' offset of 200 and the cursor moving from X 500 to 650, Left goes from 300 to 450.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The cursor at screen X 500 over a form whose Left is 300 gives mousex = 200.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit, and EndEdit pushes the current row into the
        ' DataTable before UpdateAll writes every changed table of DordaFenDBDataSet. Without
        ' EndEdit, the row being edited would be left out of the save.
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LedgerVCTrackingFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' All Vouchers is the filter that the later loads start from.
        ComboBox1.Text = "All Vouchers"

        ' Open throws on a connection that is already open, so the connection is closed first if
        ' needed.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The user name goes in as a parameter and the voucher name is fixed. Only the first row
        ' is read. If no row matches, newpermission keeps whatever text it already had.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Ledger Tracking'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader = cmd21.ExecuteReader
        If DR21.Read Then
            newpermission.Text = DR21(0).ToString
        End If
        con21.Close()

    End Sub
    Private Sub FillByMSParytMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSParytMSBranchToolStripButton.Click
        ' Any exception from this query is shown as its message in a message box and does not
        ' propagate.
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub LedgerName_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranchMSParyt2(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSBranchToolStripTextBox1.Text, MSParytToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Click
        Try
            ' Converting the invoice-number text to Integer throws on empty or non-numeric text.
            ' That exception lands in the Catch below and is shown as a message.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MPartyToolStripTextBox.Text, New System.Nullable(Of Integer)(CType(MInvNoToolStripTextBox.Text, Integer)), MBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LedgerVCTrackingFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each time the form is activated, the shape is stretched from 0,0 to the form's full
        ' size, so it follows any resize.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter

        ' Cells 1, 6 and 2 of the current upper row fill the voucher-name, party and
        ' invoice-number parameters, in that order, and the current branch fills the last one.
        ' Cell 2 is passed as its raw value. Whether the lower grid is shown depends on the upper
        ' grid's row count.
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Cursor = Cursors.WaitCursor
        Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, String), CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(6).Value, String), TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, MdiMainFrm.branchlbl.Text)
        Cursor = Cursors.Default
        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            TransactionsTBLDataGridView.Visible = True
        Else
            TransactionsTBLDataGridView.Visible = False
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Nothing loads while LedgerName is empty. All Vouchers selects by branch and party alone.
        ' Any other ComboBox1 text is passed as the voucher type. Both paths sort by the first
        ' column, ascending.
        If LedgerName.Text <> "" Then
            If ComboBox1.Text = "All Vouchers" Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Cursor = Cursors.WaitCursor
                Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSParyt(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, LedgerName.Text)
                Me.TransactionSingleTBLDataGridView.Sort(Me.TransactionSingleTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                Cursor = Cursors.Default
            Else
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Cursor = Cursors.WaitCursor
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranchMSParyt2(Me.DordaFenDBDataSet.TransactionSingleTBL, ComboBox1.Text, MdiMainFrm.branchlbl.Text, LedgerName.Text)
                Me.TransactionSingleTBLDataGridView.Sort(Me.TransactionSingleTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                Cursor = Cursors.Default
            End If
        End If

    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
        ' Opens MainTransaction2 as an MDI child 75 by 125 pixels smaller than the main window, so
        ' a 1200 by 800 window gives 1125 by 675. The title and voucher number are set after Show,
        ' from cells 1 and 2 of the current row.
        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, String)
            MainTransaction2.TempVcno.Text = CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, String)
        End If
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        ' The current row is read from the upper grid. A double-click on the lower grid therefore
        ' opens the voucher selected above it.
        If TransactionSingleTBLDataGridView.RowCount <> "0" Then
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, String)
            MainTransaction2.TempVcno.Text = CType(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value, String)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A one-shot load. The timer is disabled at the end whether or not LedgerName was empty.
        If LedgerName.Text <> "" Then
            ComboBox1.Text = "All Vouchers"
            If ComboBox1.Text = "All Vouchers" Then
                ' When MobChk is checked, the text in LedgerName is passed as the mobile argument
                ' of FillByBranchMob instead of as a party name.
                If MobChk.Checked Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Cursor = Cursors.WaitCursor
                    Me.TransactionSingleTBLTableAdapter.FillByBranchMob(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, LedgerName.Text)
                    Me.TransactionSingleTBLDataGridView.Sort(Me.TransactionSingleTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    Cursor = Cursors.Default
                    If TransactionSingleTBLDataGridView.RowCount <> "0" Then
                        TransactionsTBLDataGridView.Visible = True
                    Else
                        TransactionsTBLDataGridView.Visible = False
                    End If
                Else
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Cursor = Cursors.WaitCursor
                    Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSParyt(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, LedgerName.Text)
                    Me.TransactionSingleTBLDataGridView.Sort(Me.TransactionSingleTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    Cursor = Cursors.Default
                    If TransactionSingleTBLDataGridView.RowCount <> "0" Then
                        TransactionsTBLDataGridView.Visible = True
                    Else
                        TransactionsTBLDataGridView.Visible = False
                    End If
                End If
            End If
        End If
        Timer1.Enabled = False
    End Sub

    Private Sub TransacBtn_Click(sender As Object, e As EventArgs) Handles TransacBtn.Click
        If LedgerName.Text <> "" Then
            ' Performs the same load as Timer1's unchecked path, without the mobile option.
            ComboBox1.Text = "All Vouchers"
            If ComboBox1.Text = "All Vouchers" Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Cursor = Cursors.WaitCursor
                Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSParyt(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, LedgerName.Text)
                Me.TransactionSingleTBLDataGridView.Sort(Me.TransactionSingleTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                Cursor = Cursors.Default
                If TransactionSingleTBLDataGridView.RowCount <> "0" Then
                    TransactionsTBLDataGridView.Visible = True
                Else
                    TransactionsTBLDataGridView.Visible = False
                End If
            End If
        End If
    End Sub

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        ' The timer is stopped before the message and the close, so a later tick cannot repeat
        ' them. TopMost keeps the message in front after this form closes.
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        ' For any value other than Block the timer is stopped here as well, so the permission
        ' check runs on one tick only.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub

    Private Sub FillByBranchMobToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchMobToolStripButton.Click
        Try
            ' Branch and mobile come from the tool-strip boxes. As with the other fill buttons, a
            ' failure is only shown as a message.
            Me.TransactionSingleTBLTableAdapter.FillByBranchMob(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox2.Text, MSPartyMobToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub
End Class
