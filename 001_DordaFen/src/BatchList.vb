' Shows items whose batch status is Enabled next to the batches of the selected item, and opens
' the forms that create, edit, print or configure batches. Each action first reads a PView, PNew,
' PEdit or PDelete value from UsrPrmiss for the user in MdiMainFrm.UserLBL and the voucher name;
' the value "Block" stops the action. Entering an item row reloads the batch grid and shows that
' item's branch stock. Entering a batch row then shows the batch balance and draws its barcode.
' The connection string comes from Form1.DTConText.Text, and the connection and command fields are
' reopened and reused across handlers.
Imports System.Data.SqlClient

Public Class BatchList

    ''' <summary>
    ''' Each con/cmd pair is reopened for every query and closed right after it. The pair's suffix
    ''' groups the handlers that use it. con itself is shared by both CellEnter stock handlers.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, captured when the drag starts.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab offset fixed. For example, if the form's Left was 100 and the cursor
            ' X was 130 at MouseDown, mousex is 30. When the cursor moves to 200, Left becomes
            ' 170.
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints once the drag ends so the form redraws cleanly at its new position.
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the barcode image table, then runs permission checks in a fixed order. The main view
    ''' permission decides whether the item grid is filled at all. The four price permissions each
    ''' hide one price column of the batch grid.
    ''' </summary>
    Private Sub BatchList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fills BarcodeImageTbl up front because PrintBarcode_LinkClicked saves edits back through
        ' this same table adapter.
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)

        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Batch Or Expiry Of Products'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim view As String
        Dim MyReader20 As SqlDataReader
        MyReader20 = cmd20.ExecuteReader
        ' If the user has no row for this voucher, view stays Nothing, which is not equal to
        ' "Block", so the item grid is still filled.
        If MyReader20.Read Then
            view = MyReader20.Item(0).ToString
        End If
        con20.Close()

        If view = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Only items whose batch status is "Enabled" are loaded. TextBox1_TextChanged repeats
            ' the same condition in every item filter.
            Me.ItemHeadTblTableAdapter.FillByItemBatchStatus(Me.DordaFenDBDataSet.ItemHeadTbl, "Enabled")
        End If

        If ProductListFrm.Visible = False Then
            ' The default search mode is set only when ProductListFrm is not visible; otherwise
            ' ComboBox1 keeps its current text.
            ComboBox1.Text = "Item Name Search"
        End If

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim view1 As String
        Dim MyReader21 As SqlDataReader
        MyReader21 = cmd21.ExecuteReader
        If MyReader21.Read Then
            view1 = MyReader21.Item(0).ToString
        End If
        con21.Close()

        ' Batch grid columns 5, 6, 7 and 8 hold cost, retail, wholesale and MRP, in the same order
        ' EditBtn_Click reads them. Each one is hidden only when its permission is "Block".
        If view1 = "Block" Then
            Me.BatchHeadDataGridView.Columns.Item(5).Visible = False
        End If


        ' The same connection and command fields are reused for each price check. CreateCommand
        ' gives a fresh command each time, so parameters from the earlier check do not carry over.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Retail Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim view2 As String
        Dim MyReader22 As SqlDataReader
        MyReader22 = cmd21.ExecuteReader
        If MyReader22.Read Then
            view2 = MyReader22.Item(0).ToString
        End If
        con21.Close()

        If view2 = "Block" Then
            Me.BatchHeadDataGridView.Columns.Item(6).Visible = False
        End If

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Wholesale Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim view3 As String
        Dim MyReader23 As SqlDataReader
        MyReader23 = cmd21.ExecuteReader
        If MyReader23.Read Then
            view3 = MyReader23.Item(0).ToString
        End If
        con21.Close()

        If view3 = "Block" Then
            Me.BatchHeadDataGridView.Columns.Item(7).Visible = False
        End If


        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show MRP'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim view4 As String
        Dim MyReader24 As SqlDataReader
        MyReader24 = cmd21.ExecuteReader
        If MyReader24.Read Then
            view4 = MyReader24.Item(0).ToString
        End If
        con21.Close()

        If view4 = "Block" Then
            Me.BatchHeadDataGridView.Columns.Item(8).Visible = False
        End If

        ' Puts the cursor in the search box so the user can type or scan at once.
        TextBox1.Focus()

    End Sub

    Private Sub BatchList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Stretches the shape over the whole client area every time the form is activated, so it
        ' follows any change in the form's size.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit the grid's pending edit into the dataset before UpdateAll writes
    ''' all changed tables back through the TableAdapterManager.
    ''' </summary>
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ''' <summary>
    ''' These toolstrip fills take their filter value from the toolstrip text boxes and show any
    ''' exception message instead of throwing.
    ''' </summary>
    Private Sub FillByItemBatchStatusToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByItemBatchStatusToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemBatchStatus(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemBatchStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByBatchItemCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByBatchItemCodeToolStripButton.Click
        Try
            Me.BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, Me.BatchItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Entering any cell of an item row reloads that item's batches by item code (cell 1), then
    ''' computes its stock in the current branch. If the batch fill raises an error, for example
    ''' when there is no current row, execution jumps to L0 and the stock queries still run.
    ''' </summary>
    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        On Error GoTo L0
        Me.BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
L0:
        Dim stock1 As String
        Dim stock2 As String

        ' This also sets con's connection string, which BatchHeadDataGridView_CellEnter relies on
        ' because it never assigns one itself.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text


        ' SUM returns NULL when the item has no transactions in this branch. DBNull.ToString gives
        ' "", and Val("") is 0, so an item without movements shows a stock of 0.
        cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode"
        cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value))
        cmd.ExecuteNonQuery()
        Dim MyReader1 As SqlDataReader
        MyReader1 = cmd.ExecuteReader
        If MyReader1.Read Then
            stock1 = MyReader1.Item(0).ToString
        End If
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode"
        cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value))
        cmd.ExecuteNonQuery()
        Dim MyReader2 As SqlDataReader
        MyReader2 = cmd.ExecuteReader
        If MyReader2.Read Then
            stock2 = MyReader2.Item(0).ToString
        End If
        con.Close()

        ' Stock is the total quantity in minus the total quantity out. For example, 50 in and 20
        ' out gives 30. The Double result is converted implicitly to text.
        Itemstk.Text = Val(stock1) - Val(stock2)


    End Sub

    ''' <summary>
    ''' Opens NewBatch only if PNew is not "Block". The nine cells of the current item row (name,
    ''' code, other language, barcode, four prices and section) are copied into its fields first.
    ''' </summary>
    Private Sub NewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBtn.Click

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Batch Or Expiry Of Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim view As String
        Dim MyReader21 As SqlDataReader
        MyReader21 = cmd21.ExecuteReader
        If MyReader21.Read Then
            view = MyReader21.Item(0).ToString
        End If
        con21.Close()

        If view = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            NewBatch.itemnaetxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewBatch.itemcodetxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            NewBatch.otherlanguagetxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
            NewBatch.barcodetxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
            NewBatch.BatchCost.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            NewBatch.BatchRetail.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
            NewBatch.BatchWholesale.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
            NewBatch.BatchMRP.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
            NewBatch.SectionTxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
            NewBatch.Show()
            NewBatch.TopMost = True
        End If

    End Sub

    ''' <summary>
    ''' Opens EditBatch2 as an MDI child of MdiMainFrm, prefilled from the current batch row.
    ''' </summary>
    Private Sub EditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditBtn.Click


        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Batch Or Expiry Of Products'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim view As String
        Dim MyReader2 As SqlDataReader
        MyReader2 = cmd22.ExecuteReader
        If MyReader2.Read Then
            view = MyReader2.Item(0).ToString
        End If
        con22.Close()


        If view = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            EditBatch2.MdiParent = MdiMainFrm
            EditBatch2.BatchTxt.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value
            ' oldbatch keeps the batch code as it was before editing, so EditBatch2 still has the
            ' original key even if BatchTxt is changed.
            EditBatch2.oldbatch.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value

            ' An empty packing date or expiry text box unchecks EditBatch2.CheckBox1 and leaves
            ' its date picker untouched. Otherwise the picker gets the grid date (cell 2 for
            ' packing, cell 1 for expiry).
            If Me.BatchPackingDateTextBox.Text = "" Then
                EditBatch2.CheckBox1.Checked = False
            Else
                EditBatch2.ProductPicker.Value = Me.BatchHeadDataGridView.CurrentRow.Cells(2).Value
            End If

            If Me.BatchExpiryTextBox.Text = "" Then
                EditBatch2.CheckBox1.Checked = False
            Else
                EditBatch2.ExpiryDatePick.Value = Me.BatchHeadDataGridView.CurrentRow.Cells(1).Value
            End If

            EditBatch2.BatchCost.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(5).Value
            EditBatch2.BatchRetail.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(6).Value
            EditBatch2.BatchWholesale.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(7).Value
            EditBatch2.BatchMRP.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(8).Value
            ' The section comes from the item grid's cell 8, not from the batch row.
            EditBatch2.SectionTxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
            EditBatch2.Show()
            EditBatch2.TopMost = True
        End If


    End Sub

    ''' <summary>
    ''' Deletes the current batch only if PDelete is not "Block" and no transaction row uses its
    ''' batch code. After deleting, the batch grid is refilled for the current item.
    ''' </summary>
    Private Sub DeleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBtn.Click

        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Batch Or Expiry Of Products'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim view As String
        Dim MyReader23 As SqlDataReader
        MyReader23 = cmd23.ExecuteReader
        If MyReader23.Read Then
            view = MyReader23.Item(0).ToString
        End If
        con23.Close()

        If view = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else

            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select MBatchCode FROM TransactionsTBL WHERE MBatchCode = @MBatchCode"
            cmd2.Parameters.AddWithValue("@MBatchCode", Convert.ToString(Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value))
            cmd2.ExecuteNonQuery()
            Dim DeleteCount1 As String
            Dim MyReader4 As SqlDataReader
            MyReader4 = cmd2.ExecuteReader
            ' Reading just the first matching row is enough, because any match blocks the delete.
            ' DeleteCount1 stays Nothing when there is none, which compares equal to "" in Visual
            ' Basic.
            If MyReader4.Read Then
                DeleteCount1 = MyReader4.Item(0).ToString
            End If
            con2.Close()


            If DeleteCount1 <> "" Then
                MsgForm.MsgLabel.Text = "Cant Delete, This Batch connected with Transactions."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else

                ' The delete builds its connection string from MdiMainFrm.DTConText rather than
                ' Form1.DTConText.
                con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If con6.State = ConnectionState.Open Then
                    con6.Close()
                End If
                con6.Open()
                cmd6 = con6.CreateCommand()
                cmd6.CommandType = CommandType.Text
                cmd6.CommandText = "delete FROM BatchHead where BatchCode = @BatchCode"
                cmd6.Parameters.AddWithValue("@BatchCode", Convert.ToString(Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value))
                cmd6.ExecuteNonQuery()
                con6.Close()

                ' If refilling the batch grid fails, the handler simply ends; the deleted row is
                ' already gone from the database.
                On Error GoTo L0
                Me.BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
L0:
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the binding source filter on every keystroke, choosing the column from ComboBox1.
    ''' For example, "Item Code Search" with text AB gives "ItemBatchStatus = 'Enabled'and ItemCode
    ''' Like '%AB%'". Barcode Scan uses an exact match instead of Like. If the text makes an invalid
    ''' filter expression, the error jumps to L0 and the previous filter stays.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        On Error GoTo L0
        If ComboBox1.Text = "Item Name Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'" + "and " + "ItemName" + " Like " + "'%" + TextBox1.Text + "%'"
        End If
        If ComboBox1.Text = "Item Code Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'" + "and " + "ItemCode" + " Like " + "'%" + TextBox1.Text + "%'"
        End If
        If ComboBox1.Text = "Barcode Scan" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'" + "and " + "ItemBarcode" + " = " + "'" + TextBox1.Text + "'"
        End If
        If ComboBox1.Text = "Def Language Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'" + "and " + "ItemNameOthLang" + " Like " + "'%" + TextBox1.Text + "%'"
        End If
        If ComboBox1.Text = "Description Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'" + "and " + "ItemDescription" + " Like " + "'%" + TextBox1.Text + "%'"
        End If
        If ComboBox1.Text = "Batch Code Search" Then
            ' Only Batch Code Search filters the batch grid. It does not add the Enabled
            ' condition, and it leaves the item filter as it was.
            Me.BatchHeadBindingSource.Filter = "BatchCode" + " Like " + "'%" + TextBox1.Text + "%'"
        End If
L0:
    End Sub

    Private Sub BatchHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BatchHeadDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows the selected batch's balance in the current branch and renders its code as a barcode.
    ''' The wait cursor covers the two database round trips.
    ''' </summary>
    Private Sub BatchHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles BatchHeadDataGridView.CellEnter

        Me.Cursor = Cursors.WaitCursor

        On Error GoTo L0
        Dim stock1 As String
        Dim stock2 As String

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text


        ' Branch and batch code narrow the totals to this batch. As in the item handler, no
        ' transactions gives "" from the NULL sum, which Val turns into 0.
        cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @MBranch and MBatchCode = @MBatchCode"
        cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@MBatchCode", Convert.ToString(Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.ExecuteNonQuery()
        Dim MyReader1 As SqlDataReader
        MyReader1 = cmd.ExecuteReader
        If MyReader1.Read Then
            stock1 = MyReader1.Item(0).ToString
        End If
        con.Close()

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = @MBranch and MBatchCode = @MBatchCode"
        cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@MBatchCode", Convert.ToString(Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.ExecuteNonQuery()
        Dim MyReader2 As SqlDataReader
        MyReader2 = cmd.ExecuteReader
        If MyReader2.Read Then
            stock2 = MyReader2.Item(0).ToString
        End If
        con.Close()

        ' Balance is the batch's total quantity in minus its total quantity out. An error in
        ' either query jumps to L0 and leaves Balance showing its previous value.
        Balance.Text = Val(stock1) - Val(stock2)

L0:

        ' The barcode is drawn even when the stock queries fail. PureBarcode leaves out the
        ' human-readable text, so the image holds only the bars.
        Dim qrw As New ZXing.BarcodeWriter
        qrw.Format = ZXing.BarcodeFormat.CODE_128
        qrw.Options.PureBarcode = True
        ' ZXing encodes the batch code from cell 0 as Code 128.
        Me.PictureBox1.Image = qrw.Write(Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Checking the box shows batch grid columns 3 and 4; unchecking it hides them again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.BatchHeadDataGridView.Columns.Item(3).Visible = True
            Me.BatchHeadDataGridView.Columns.Item(4).Visible = True
        Else
            Me.BatchHeadDataGridView.Columns.Item(3).Visible = False
            Me.BatchHeadDataGridView.Columns.Item(4).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the rendered barcode into the data-bound picture box, saves it to BarcodeImageTbl,
    ''' then passes the item and batch codes to BatchCodeFrm4. The save has to come first so the
    ''' stored image matches the batch that BatchCodeFrm4 receives.
    ''' </summary>
    Private Sub PrintBarcode_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PrintBarcode.LinkClicked

        Me.BarcodePICPictureBox.Image = Me.PictureBox1.Image

        Me.Validate()
        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.BarcodeImageTblTableAdapter.Update(Me.DordaFenDBDataSet)

        BatchCodeFrm4.ItemCodeTxt.Text = Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        BatchCodeFrm4.BatchTxt.Text = Me.BatchHeadDataGridView.CurrentRow.Cells(0).Value

        BatchCodeFrm4.Show()
        BatchCodeFrm4.TopMost = True

    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' Opens the settings menu at the cursor's screen position, not anchored to the button.
        Me.ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub BatchCodeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchCodeSettingsToolStripMenuItem.Click
        AutoBatchFrm.Show()
        AutoBatchFrm.TopMost = True
    End Sub
End Class
