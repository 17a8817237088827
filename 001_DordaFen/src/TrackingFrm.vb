' Shows the stock movement history of one item or batch, read from a transactions table and
' narrowed with binding-source filters. On load the table adapter gets its connection string from
' Form1 and fills the table using the current row of whichever list form is visible.
' ItemHistoryBTN_Click filters by code, branch, optional voucher type and stock location, sums the
' in and out columns into totals, then writes a running balance into each row.
' SearchText2_TextChanged writes the same binding-source filter, so whichever of the two ran last
' decides what the grid shows. Double-clicking a row opens its voucher in MainTransaction2, but
' only for the user's own branch.
Imports Microsoft.Win32

Public Class TrackingFrm

    ''' <summary>
    ''' Set only while the mouse button is held on MoveLbl, so the form follows the cursor only
    ''' during a press on that label.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner at the moment of the press.
    ''' </summary>
    Private mousex, mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the press offset fixed. For example, with the form at Left 100 and the cursor
            ' pressed at X 130, mousex is 30; when the cursor reaches X 200 the form moves to Left
            ' 170.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TrackingFrm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The connection string must be set before each Fill, because the adapters read it from
        ' Form1's text box and not from their own settings.
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)

        ' This writes the short date format for the whole Windows user account, not just for this
        ' program, and it does so on every load.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        If ProductListFrm.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
            ' The item list and voucher grids load rows only when they have a current row. The key is
            ' read by a fixed cell index (0, 17, 1 or 0 below), so reordering columns on those forms
            ' changes what is loaded.
            If ProductListFrm.ItemHeadTblDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, (ProductListFrm.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value))
        End If
        ' These checks are independent, so if several list forms are visible, each later block
        ' fills the table again and the last visible one in this order decides the rows.
        If MainTransaction2.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
        End If
        If StockRptFrm.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
            ' Unlike the two checks above, this line and the BatchList line read CurrentRow
            ' without testing it first.
            Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, (StockRptFrm.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value))
        End If
        If BatchList.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
            Me.TransactionsTBLTableAdapter.FillByMBatchCode(Me.DordaFenDBDataSet.TransactionsTBL, (BatchList.BatchHeadDataGridView.CurrentRow.Cells(0).Value))
        End If

        ' Whatever format string the main form holds is used as-is for column 6. For example, "N2"
        ' would show 12.5 as 12.50.
        Dim ComDesimalPls As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        Me.TransactionsTBLDataGridView.Columns(6).DefaultCellStyle.Format = ComDesimalPls

        ' The filter is left in place on MdiMainFrm's binding source after this runs. The first
        ' matching permission row then decides whether the cost column is shown.
        MdiMainFrm.UsrPrmissBindingSource.Filter = ("PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Show Cost Price'")
        ' When no permission row matches, CurrentRow is Nothing and column 11 stays visible.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.TransactionsTBLDataGridView.Columns(11).Visible = False
        End If

    End Sub

    Private Sub TrackingFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' Validate commits a pending cell edit and EndEdit pushes it into the dataset. Without
        ' both, the row being edited would not be included in UpdateAll.
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ItemHistoryBTN_Click(sender As Object, e As EventArgs) Handles ItemHistoryBTN.Click

        ' "All Vouchers" leaves out the voucher-type condition. Any other non-empty choice is
        ' matched against MVoucherType.
        If Me.ComboBox1.Text = "All Vouchers" Then
            ' A visible BatchList switches the search text from item code to batch code. The
            ' branch always comes from the main form's label.
            If BatchList.Visible = True Then
                If CheckBox1.Checked = True Then
                    Me.TransactionsTBLBindingSource.Filter = "MBatchCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MStkLocation ='" & FilterText(stklocationcmb.Text) & "'"
                Else
                    Me.TransactionsTBLBindingSource.Filter = "MBatchCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
                End If
            Else
                If CheckBox1.Checked = True Then
                    Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MStkLocation ='" & FilterText(stklocationcmb.Text) & "'"
                Else
                    Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
                End If
            End If
            ' Sorting by column 0 fixes the order in which the running balance below accumulates.
            Me.TransactionsTBLDataGridView.Sort(Me.TransactionsTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            '''''''''''''''''' STOCK CREATED'''''''''''''''''''''''''''''''''
            Dim INtotal As String = 0
            For i As Integer = 0 To Me.TransactionsTBLDataGridView.RowCount - 1
                INtotal += Me.TransactionsTBLDataGridView.Rows(i).Cells(13).Value
            Next
            Me.intxt.Text = INtotal
            '''''''''''''''''' STOCK USED'''''''''''''''''''''''''''''''''
            Dim OUTtotal As String = 0
            For i As Integer = 0 To Me.TransactionsTBLDataGridView.RowCount - 1
                OUTtotal += Me.TransactionsTBLDataGridView.Rows(i).Cells(14).Value
            Next
            Me.totalottxt.Text = OUTtotal
            '''''''''''''''''' STOCK BALANCE'''''''''''''''''''''''''''''''''
            Me.stocktxt.Text = (Val(Me.intxt.Text) - Val(Me.totalottxt.Text))

            Me.TransactionsTBLDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        Else
            ' An empty voucher choice shows a message and leaves the filter and totals unchanged,
            ' but the balance loop below still runs over the rows already shown.
            If Me.ComboBox1.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Select A Voucher"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If BatchList.Visible = True Then
                    If CheckBox1.Checked = True Then
                        Me.TransactionsTBLBindingSource.Filter = "MBatchCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MVoucherType ='" & Me.ComboBox1.Text & "'and MStkLocation ='" & FilterText(stklocationcmb.Text) & "'"
                    Else
                        Me.TransactionsTBLBindingSource.Filter = "MBatchCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MVoucherType ='" & Me.ComboBox1.Text & "'"
                    End If
                Else
                    If CheckBox1.Checked = True Then
                        Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MVoucherType ='" & Me.ComboBox1.Text & "'and MStkLocation ='" & FilterText(stklocationcmb.Text) & "'"
                    Else
                        Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & FilterText(Me.ItemCodSerchTxt.Text) & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MVoucherType ='" & Me.ComboBox1.Text & "'"
                    End If
                End If
                Me.TransactionsTBLDataGridView.Sort(Me.TransactionsTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                '''''''''''''''''' STOCK CREATED'''''''''''''''''''''''''''''''''
                Dim INtotal As String = 0
                For i As Integer = 0 To Me.TransactionsTBLDataGridView.RowCount - 1
                    INtotal += Me.TransactionsTBLDataGridView.Rows(i).Cells(13).Value
                Next
                Me.intxt.Text = INtotal
                '''''''''''''''''' STOCK USED'''''''''''''''''''''''''''''''''
                Dim OUTtotal As String = 0
                For i As Integer = 0 To Me.TransactionsTBLDataGridView.RowCount - 1
                    OUTtotal += Me.TransactionsTBLDataGridView.Rows(i).Cells(14).Value
                Next
                Me.totalottxt.Text = OUTtotal
                '''''''''''''''''' STOCK BALANCE'''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Me.stocktxt.Text = (Val(Me.intxt.Text) - Val(Me.totalottxt.Text))

                Me.TransactionsTBLDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            End If
        End If

        '''''''''''''''''''''''Balance'''''''''''''''''''''''''''''''''
        Dim runningBalance As Double = 0
        For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows


            ' The placeholder row at the bottom for new entries holds no values, so it is left out
            ' of the balance.
            If row.IsNewRow Then
                Continue For
            End If
            Dim val1 As Double = 0
            Dim val2 As Double = 0

            ' A null or missing cell counts as zero, so such a row carries the previous balance
            ' forward unchanged.
            If Not IsDBNull(row.Cells(13).Value) AndAlso row.Cells(13).Value IsNot Nothing Then
                val1 = Val(row.Cells(13).Value)
            End If

            If Not IsDBNull(row.Cells(14).Value) AndAlso row.Cells(14).Value IsNot Nothing Then
                val2 = Val(row.Cells(14).Value)
            End If


            runningBalance += (val1 - val2)


            row.Cells(15).Value = runningBalance

            row.Cells(13).Style.BackColor = Color.Yellow
            row.Cells(14).Style.BackColor = Color.Yellow
            ' Columns 13 to 15 are coloured on every row each time the balance is recalculated.
            row.Cells(15).Style.BackColor = Color.Yellow
        Next

    End Sub

    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick

        ' Opening is refused while MainTransaction2 is already open, because the same form is
        ' reused to show the voucher.
        If MainTransaction2.Visible = True Then
            MsgForm.MsgLabel.Text = "Please close transaction voucher."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Stock transfers are checked against the branch where the transfer was made. All other
        ' vouchers are checked against column 1, the row's branch.
        If Me.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = "Stock Transfer" Then

            ' Column 16 is MTransactionBranch, the branch the transfer was made in.
            If Me.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MdiMainFrm.branchlbl.Text Then

                MainTransaction2.MdiParent = MdiMainFrm
                ' Sizes the voucher form 75 pixels narrower and 125 pixels shorter than the main
                ' window.
                MainTransaction2.Width = (MdiMainFrm.Width - 75)
                MainTransaction2.Height = (MdiMainFrm.Height - 125)
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title is set from the voucher type in column 3, and the voucher number from
                ' column 4.
                MainTransaction2.TittleHead.Text = TransactionsTBLDataGridView.CurrentRow.Cells(3).Value
                MainTransaction2.TempVcno.Text = TransactionsTBLDataGridView.CurrentRow.Cells(4).Value
            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If

        Else

            If Me.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MdiMainFrm.branchlbl.Text Then

                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = (MdiMainFrm.Width - 75)
                MainTransaction2.Height = (MdiMainFrm.Height - 125)
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = TransactionsTBLDataGridView.CurrentRow.Cells(3).Value
                MainTransaction2.TempVcno.Text = TransactionsTBLDataGridView.CurrentRow.Cells(4).Value
            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke and replaces any filter set by the history button. The totals and
    ''' balances are not recalculated.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If Me.ItemSearchModeComboBox.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Search Mode"
            MsgForm.Show()
            MsgForm.TopMost = True

        Else
            ' Clearing the box leaves the previous filter in place instead of showing all rows.
            If Me.SearchText2.Text = "" Then
                Exit Sub
            End If
            ' Invoice No, Qty and Batch use exact equality. The other modes use Like with % on
            ' both sides, so "abc" matches any value containing abc.
            If Me.ItemSearchModeComboBox.Text = "Invoice No" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MInvNo = '" & FilterText(Me.SearchText2.Text) & "'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Reference" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MReference Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Party" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MParty Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Item Name" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MItemName Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Item Code" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MItemCode Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Barcode" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MBarcode Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            If Me.ItemSearchModeComboBox.Text = "IMEI Or Serial" Then
                ' The IMEI or serial mode searches the line description column.
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MLineDescription Like '%" & FilterText(Me.SearchText2.Text) & "%'"
            End If
            ' A mode text matching none of these checks leaves the filter unchanged.
            If Me.ItemSearchModeComboBox.Text = "Qty" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MQty = '" & FilterText(Me.SearchText2.Text) & "'"
            End If
            If Me.ItemSearchModeComboBox.Text = "Batch" Then
                Me.TransactionsTBLBindingSource.Filter = "MBranch = '" & MdiMainFrm.branchlbl.Text & "'and MBatchCode = '" & FilterText(Me.SearchText2.Text) & "'"
            End If
        End If

    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged

        Me.SearchText2.Focus()

    End Sub

    ''' <summary>
    ''' The location combo's text is used in the filters only while this box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then
            stklocationcmb.Visible = True
        Else
            stklocationcmb.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Sets the voucher choice and runs the history once, then disables itself, so it fires once
    ''' each time it is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.ComboBox1.Text = "All Vouchers"
        ItemHistoryBTN_Click(sender, e)
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Doubles each single quote so that text such as 12'A ends up inside the filter's quoted
    ''' literal as 12''A.
    ''' </summary>
    Private Function FilterText(value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub

    ''' <summary>
    ''' Refills the table from the database by the batch code typed in the toolstrip. The
    ''' binding-source filter already set stays applied, and any error is shown as a message box.
    ''' </summary>
    Private Sub FillByMBatchCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMBatchCodeToolStripButton.Click

        Try

            Me.TransactionsTBLTableAdapter.FillByMBatchCode(Me.DordaFenDBDataSet.TransactionsTBL, MBatchCodeToolStripTextBox.Text)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

End Class
