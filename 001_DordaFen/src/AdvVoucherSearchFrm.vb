''' <summary>
''' Lets the user search the loaded transaction rows and open a matching voucher. Load points both
''' table adapters at the connection text held in Form1.DTConText, fills the dataset, and copies the
''' branch and its enabled state from MdiMainFrm.branchlbl into BranchCombo and AllCheck. Each edit
''' of SearchText2 rebuilds the binding source Filter from the search mode, the branch and AllCheck,
''' so the grid narrows in memory without new queries. Double-clicking a row opens it in
''' MainTransaction2 only when its branch matches the main form's branch. Timer1 checks the user's
''' permission once and closes the form on Block, and Panel2's mouse handlers let the window be
''' dragged.
''' </summary>
Public Class AdvVoucherSearchFrm

    ''' <summary>
    ''' Drag state shared by the three Panel2 mouse handlers: drag is True only between MouseDown
    ''' and MouseUp, and mousex and mousey hold the cursor's offset from the form's top-left corner,
    ''' taken at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same point of the form under the cursor;
            ' e.g. form Left 100 and a press at screen X 130 give mousex 30, so a move to X 200
            ' sets Left to 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Screen coordinates minus the form position give an offset from the form itself, not from
        ' Panel2 as e.X would.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending value and EndEdit pushes the current row
        ' into the dataset; only then does UpdateAll write every changed table back, otherwise the
        ' last edited cell can be left out.
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub AdvVoucherSearchFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both connection strings are set before Fill, so the two loads run against the connection
        ' held in Form1.DTConText.
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' All transactions and branch heads are loaded once here; searching later only filters
        ' these rows in memory.
        Me.TransactionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionsTBL)
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)


        BranchCombo.Text = MdiMainFrm.branchlbl.Text


        ' With branchlbl disabled the user can neither change branch nor turn on AllCheck, so the
        ' search handler keeps the branch clause in its filter.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
        ItemSearchModeComboBox.Text = "Reference"
    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' An empty box returns early and leaves the last Filter in place, so clearing the text
        ' does not show all rows again.
        If SearchText2.Text <> "" Then
            If ItemSearchModeComboBox.Text = "" Then
                MsgBox("Please Select A Search Mode")
            Else
                ' Single quotes are doubled so the value stays inside the quoted literals of the
                ' filter expression; e.g. O'Neil becomes O''Neil.
                Dim searchValue As String = SearchText2.Text.Replace("'", "''")
                ' Which group of filters applies depends on AllCheck.Enabled, which Load copies
                ' from branchlbl.Enabled, and on the Checked state.
                If AllCheck.Enabled = False OrElse AllCheck.Checked = False Then
                    ' Invoice No and Qty test equality, while the other modes wrap the value in %
                    ' for a contains match; e.g. mode Party, branch Main and text ab give MBranch
                    ' = 'Main'and MParty Like '%ab%'. A mode text not listed leaves the Filter
                    ' unchanged.
                    If ItemSearchModeComboBox.Text = "Invoice No" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MInvNo = '" + searchValue + "'"
                    End If
                    If ItemSearchModeComboBox.Text = "Reference" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MReference Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Party" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MParty Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Item Name" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MItemName Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Item Code" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MItemCode Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Barcode" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MBarcode Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "IMEI Or Serial" Then
                        ' IMEI Or Serial searches MLineDescription, so serial numbers are matched
                        ' inside the line description text.
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MLineDescription Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Qty" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch = '" + BranchCombo.Text + "'and MQty = '" + searchValue + "'"
                    End If
                End If
                ' This condition is the exact complement of the one above, so one group runs per
                ' keystroke; it swaps the branch equality for an inequality against a fixed
                ' literal, which lets rows from any other branch through.
                If AllCheck.Enabled = True AndAlso AllCheck.Checked = True Then
                    If ItemSearchModeComboBox.Text = "Invoice No" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MInvNo = '" + searchValue + "'"
                    End If
                    If ItemSearchModeComboBox.Text = "Reference" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MReference Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Party" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MParty Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Item Name" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MItemName Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Item Code" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MItemCode Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Barcode" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MBarcode Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "IMEI Or Serial" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MLineDescription Like '%" + searchValue + "%'"
                    End If
                    If ItemSearchModeComboBox.Text = "Qty" Then
                        Me.TransactionsTBLBindingSource.Filter = "MBranch <> 'AllBraanchSearch'and MQty = '" + searchValue + "'"
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub AdvVoucherSearchFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Resizing RectangleShape2 to the form on every activation keeps the shape matching the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick

        ' CurrentRow is Nothing when the grid is empty or filtered to no rows.
        If Me.TransactionsTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Cells(6) is compared with the main form's branch text, so this check depends on that
        ' column's position in the grid.
        If Me.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MdiMainFrm.branchlbl.Text Then

            ' The default or empty interface name opens MainTransaction2 as an MDI child 75 and
            ' 125 pixels smaller than MdiMainFrm; any other interface opens it maximized without
            ' setting MdiParent here.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then

                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' TittleHead and TempVcno are filled after Show from Cells(0) and Cells(1);
                ' MainTransaction2 is the default instance, so a second double-click reuses the
                ' same form while it stays open.
                MainTransaction2.TittleHead.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value
                MainTransaction2.TempVcno.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value
                MainTransaction2.TempVcno.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value
                Me.Cursor = Cursors.Default
            End If
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any error jumps to L0, so the timer is still switched off when the permission lookup
        ' fails.
        On Error GoTo L0

        ' The filter is left on MdiMainFrm's shared binding source, and the check then reads
        ' Cells(2) of that grid's current row, closing the form when it holds Block.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text + "'and PVoucher ='Advance Voucher Search'"

        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()

        End If
L0:
        ' Disabling the timer on its first tick makes the permission check run only once.
        Timer1.Enabled = False
    End Sub

    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        ' Toggling AllCheck only enables or disables BranchCombo; the grid's Filter is not rebuilt
        ' until SearchText2 changes again.
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
    End Sub
End Class
