' Searches items by name, code or barcode into a typed dataset. For the selected item and the date
' range in OldDate and NewDate, it recomputes stock-in and stock-out totals per branch, per stock
' location and per batch in the database, then shows balances in the grids. LoadBtn_Click starts a
' chain in which each handler calls the next: branch in, branch out, branch balance, location in,
' location out, location balance, batch in, batch out and batch balance. Button22_Click starts a
' shorter chain that covers branches only. All steps share the connection string from
' Form1.DTConText, the item grid's current row, the date pickers, and connection and command
' fields reused between steps. Label1 records which chain ran last, and the wait cursor is
' restored when a chain ends.
Imports System.Data.Sql
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class QuickItemSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches the item table in the mode chosen in ItemSearchModeComboBox. The text must match
    ''' one of the three labels exactly; any other text leaves the grid unchanged. Each branch
    ''' points the adapter at the connection string in Form1.DTConText before filling, so the query
    ''' runs against that database.
    ''' </summary>
    Private Sub serchbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serchbtn.Click
        If ItemSearchModeComboBox.Text = "Item Name Search" Then
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemHeadTblTableAdapter.FillByItemName(DordaFenDBDataSet.ItemHeadTbl, SearchText2.Text)
        End If
        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemHeadTblTableAdapter.FillByItemCodeSmart(DordaFenDBDataSet.ItemHeadTbl, SearchText2.Text)
        End If
        If ItemSearchModeComboBox.Text = "Barcode Search" Then
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemHeadTblTableAdapter.FillByItemBarcodeSmart(DordaFenDBDataSet.ItemHeadTbl, SearchText2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Tool-strip version of the item code search. It does not reset the connection string, so it
    ''' uses whatever the adapter last had. Any error is shown in a message box and does not
    ''' propagate.
    ''' </summary>
    Private Sub FillByItemCodeSmartToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByItemCodeSmartToolStripButton.Click
        Try
            ItemHeadTblTableAdapter.FillByItemCodeSmart(Me.DordaFenDBDataSet.ItemHeadTbl, ItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tool-strip version of the barcode search, with the same connection and error handling as the
    ''' code search above.
    ''' </summary>
    Private Sub FillByItemBarcodeSmartToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByItemBarcodeSmartToolStripButton.Click
        Try
            ItemHeadTblTableAdapter.FillByItemBarcodeSmart(Me.DordaFenDBDataSet.ItemHeadTbl, ItemBarcodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the full recalculation chain, in which each handler calls the next. The wait cursor
    ''' set here is restored by BalBatch_Click at the end, or by StkInBtn_Click when it stops early.
    ''' </summary>
    Private Sub LoadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadBtn.Click

        Cursor = Cursors.WaitCursor
        StkInBtn_Click(sender, e)

        ' Runs only after the whole chain has returned, because the calls are synchronous. "b"
        ' lets BranchHeadTblDataGridView_CellContentClick rerun the batch steps for another
        ' branch. It is set even when StkInBtn_Click exits because no item row is selected.
        Label1.Text = "b"
    End Sub
    ''' <summary>
    ''' Recomputes BranchStkIN for every branch row from the selected item's transactions within the
    ''' date range. It then replaces NULLs with 0 and hands on to StockOut_Click.
    ''' </summary>
    Private Sub StkInBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StkInBtn.Click


        Dim itemcodes As String
        ' Needs a selected row in the item grid. With no row, CurrentRow is Nothing, so the chain
        ' stops here before any SQL runs.
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' Column 1 of the item grid holds the item code that every later step of the chain reads
        ' again.
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        ' The UPDATE has no WHERE clause, so every branch row is rewritten; the subquery
        ' correlates MBranch with that row's own BranchName. A branch with no matching
        ' transactions gets NULL from SUM, which the second command turns into 0.
        NewPostSQLLOC1 = " UPDATE BranchHeadTbl SET BranchStkIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        ' The batch reads: DECLARE @Counter, @Qty = 50, SET @Counter = 1, then WHILE @Counter <=
        ' @Qty BEGIN UPDATE ...; SET @Counter = @Counter +1 END. The UPDATE therefore executes 50
        ' times in one round trip, and each pass writes the same sums.
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3


        ' The connection field is reused across calls, so its string is rebuilt each time from
        ' Form1.DTConText with Persist Security Info appended.
        con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        ' SqlConnection.Open throws on a connection that is already open, so any open state left
        ' over is closed first.
        If con250.State = ConnectionState.Open Then
            con250.Close()
        End If
        Try
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = NewPostSQLStatementLOC
            ' If(itemcodes, "") substitutes an empty string when the cell gave Nothing, so the
            ' parameter always carries a value.
            cmd250.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
            ' Dates are sent as date values with the time part removed, not as text.
            ' BETWEEN includes both ends of the range.
            cmd250.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
            cmd250.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
            cmd250.ExecuteNonQuery()
        Catch ex As System.Exception
            ' Only this first query is guarded. On any error the message is shown, the cursor is
            ' restored and the whole chain stops before StockOut_Click; Finally still closes
            ' con250.
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        Finally
            con250.Close()
        End Try

        con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con251.State = ConnectionState.Open Then
            con251.Close()
        End If
        ' This second command has no Try, so a failure here propagates out of the click handler.
        con251.Open()
        cmd251 = con251.CreateCommand
        cmd251.CommandType = CommandType.Text
        ' Runs after the sum update, so branches with no transactions in range hold 0 rather than
        ' NULL when the balance step reads them.
        cmd251.CommandText = "Update BranchHeadTbl SET BranchStkIN = '0' Where BranchStkIN Is NULL;"
        cmd251.ExecuteNonQuery()
        con251.Close()

        ' Hands on to the out-quantity step. Steps pass nothing to each other directly; they
        ' communicate only through the database and the shared grids.
        StockOut_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Mirror of StkInBtn_Click that sums MQtyOUT into BranchStkOUT, with the same 50-pass batch
    ''' and NULL-to-0 step. It expects a current row in the item grid, which StkInBtn_Click checks
    ''' before calling here.
    ''' </summary>
    Private Sub StockOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockOut.Click
        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE BranchHeadTbl SET BranchStkOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con253.State = ConnectionState.Open Then
            con253.Close()
        End If
        con253.Open()
        cmd253 = con253.CreateCommand
        cmd253.CommandType = CommandType.Text
        cmd253.CommandText = NewPostSQLStatementLOC
        cmd253.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd253.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd253.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd253.ExecuteNonQuery()
        con253.Close()

        con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con252.State = ConnectionState.Open Then
            con252.Close()
        End If
        con252.Open()
        cmd252 = con252.CreateCommand
        cmd252.CommandType = CommandType.Text
        cmd252.CommandText = "Update BranchHeadTbl SET BranchStkOUT = '0' Where BranchStkOUT Is NULL;"
        cmd252.ExecuteNonQuery()
        con252.Close()

        BalanceBtn_Click(sender, e)

    End Sub


    ''' <summary>
    ''' Reloads BranchHeadTbl so the grid shows the values just written. It then sets each row's
    ''' balance in the grid cells; no update is sent to the database in this method.
    ''' </summary>
    Private Sub BalanceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceBtn.Click

        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)

        Dim Countb As Integer
        Countb = 0
        For Countb = 0 To BranchHeadTblDataGridView.RowCount - 1
            ' Balance in column 1 = Val(IN column 2) - Val(OUT column 3). For example, IN 120 and
            ' OUT 45 give 75. Val reads the leading number of each cell's value.
            BranchHeadTblDataGridView.Rows(Countb).Cells(1).Value = (Val(BranchHeadTblDataGridView.Rows(Countb).Cells(2).Value) - Val(BranchHeadTblDataGridView.Rows(Countb).Cells(3).Value))
        Next

        ' Copies the text of MdiMainFrm.branchlbl into ComboBox1.
        ComboBox1.Text = MdiMainFrm.branchlbl.Text

        stklocin_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Same two-step pattern for stock locations. Each location's MQtyIN sum must match both
    ''' StockLocBranch and StockLocationName, so two locations with the same name in different
    ''' branches get separate totals.
    ''' </summary>
    Private Sub stklocin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stklocin.Click


        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE StockLocationHead SET LocationStkIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = StockLocBranch AND MStkLocation = StockLocationName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con254.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con254.State = ConnectionState.Open Then
            con254.Close()
        End If
        con254.Open()
        cmd254 = con254.CreateCommand
        cmd254.CommandType = CommandType.Text
        cmd254.CommandText = NewPostSQLStatementLOC
        cmd254.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd254.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd254.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd254.ExecuteNonQuery()
        con254.Close()


        con255.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con255.State = ConnectionState.Open Then
            con255.Close()
        End If
        con255.Open()
        cmd255 = con255.CreateCommand
        cmd255.CommandType = CommandType.Text
        cmd255.CommandText = "Update StockLocationHead SET LocationStkIN = '0' Where LocationStkIN Is NULL;"
        cmd255.ExecuteNonQuery()
        con255.Close()

        StockLocOUT_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Out-quantity twin of stklocin_Click that fills LocationStkOUT, then moves on to the location
    ''' balance.
    ''' </summary>
    Private Sub StockLocOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockLocOUT.Click

        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE StockLocationHead SET LocationStkOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = StockLocBranch AND MStkLocation = StockLocationName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con256.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con256.State = ConnectionState.Open Then
            con256.Close()
        End If
        con256.Open()
        cmd256 = con256.CreateCommand
        cmd256.CommandType = CommandType.Text
        cmd256.CommandText = NewPostSQLStatementLOC
        cmd256.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd256.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd256.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd256.ExecuteNonQuery()
        con256.Close()

        con257.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con257.State = ConnectionState.Open Then
            con257.Close()
        End If
        con257.Open()
        cmd257 = con257.CreateCommand
        cmd257.CommandType = CommandType.Text
        cmd257.CommandText = "Update StockLocationHead SET LocationStkOUT = '0' Where LocationStkOUT Is NULL;"
        cmd257.ExecuteNonQuery()
        con257.Close()


        BalLocationStk_Click(sender, e)


    End Sub

    ''' <summary>
    ''' Reloads StockLocationHead and writes each row's balance into column 2 as column 3 minus
    ''' column 4. It then sums those balances into Button5's caption.
    ''' </summary>
    Private Sub BalLocationStk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalLocationStk.Click

        StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        StockLocationHeadTableAdapter.Fill(DordaFenDBDataSet.StockLocationHead)

        Dim Countc As Integer
        Countc = 0
        For Countc = 0 To StockLocationHeadDataGridView.RowCount - 1
            StockLocationHeadDataGridView.Rows(Countc).Cells(2).Value = (Val(StockLocationHeadDataGridView.Rows(Countc).Cells(3).Value) - Val(StockLocationHeadDataGridView.Rows(Countc).Cells(4).Value))
        Next

        Dim x As Integer
        x = 0
        Dim total As String
        Dim k As String
        ' total is a String that starts as "0". With late binding, adding a numeric cell value
        ' converts the text to a number and stores the sum back as text. For example, "0" + 75
        ' gives 75, then 75 + 20 gives 95, shown as "95".
        total = 0
        For x = 0 To StockLocationHeadDataGridView.RowCount - 1

            total = total + StockLocationHeadDataGridView.Rows(x).Cells(2).Value

        Next
        k = total

        Button5.Text = k

        BatchStkinbtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Sums MQtyIN per batch for the selected item, restricted to the branch in the branch grid's
    ''' current row, so batch figures cover one branch at a time. It reuses con256/cmd256 and
    ''' con257/cmd257 from StockLocOUT_Click; each is opened and closed within its step, so the uses
    ''' do not overlap.
    ''' </summary>
    Private Sub BatchStkinbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchStkinbtn.Click
        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        Dim branchnames As String
        ' Needs a current row in the branch grid. Column 0 holds the branch name loaded by
        ' BalanceBtn_Click earlier in the chain.
        branchnames = BranchHeadTblDataGridView.CurrentRow.Cells(0).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        ' No WHERE clause here either, so every BatchHead row is rewritten. Batches with no
        ' transactions for this item and branch become NULL and then 0.
        NewPostSQLLOC1 = " UPDATE BatchHead SET BatchStkIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBatchCode = BatchCode AND MBranch = @BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con256.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con256.State = ConnectionState.Open Then
            con256.Close()
        End If
        con256.Open()
        cmd256 = con256.CreateCommand
        cmd256.CommandType = CommandType.Text
        cmd256.CommandText = NewPostSQLStatementLOC
        cmd256.Parameters.AddWithValue("@BranchName", If(branchnames, ""))
        cmd256.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd256.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd256.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd256.ExecuteNonQuery()
        con256.Close()

        con257.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con257.State = ConnectionState.Open Then
            con257.Close()
        End If
        con257.Open()
        cmd257 = con257.CreateCommand
        cmd257.CommandType = CommandType.Text
        cmd257.CommandText = "Update BatchHead SET BatchStkIN = '0' Where BatchStkIN Is NULL;"
        cmd257.ExecuteNonQuery()
        con257.Close()

        BatchStkOOUT_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Out-quantity twin of BatchStkinbtn_Click that fills BatchStkOUT with the same branch filter,
    ''' then hands on to BalBatch_Click.
    ''' </summary>
    Private Sub BatchStkOOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchStkOOUT.Click


        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        Dim branchnames As String
        branchnames = BranchHeadTblDataGridView.CurrentRow.Cells(0).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE BatchHead SET BatchStkOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBatchCode = BatchCode AND MBranch = @BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con258.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con258.State = ConnectionState.Open Then
            con258.Close()
        End If
        con258.Open()
        cmd258 = con258.CreateCommand
        cmd258.CommandType = CommandType.Text
        cmd258.CommandText = NewPostSQLStatementLOC
        cmd258.Parameters.AddWithValue("@BranchName", If(branchnames, ""))
        cmd258.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd258.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd258.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd258.ExecuteNonQuery()
        con258.Close()

        con259.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con259.State = ConnectionState.Open Then
            con259.Close()
        End If
        con259.Open()
        cmd259 = con259.CreateCommand
        cmd259.CommandType = CommandType.Text
        cmd259.CommandText = "Update BatchHead SET BatchStkOUT = '0' Where BatchStkOUT Is NULL;"
        cmd259.ExecuteNonQuery()
        con259.Close()


        BalBatch_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Last step of the chain. It loads only the selected item's batches and computes each balance
    ''' into column 3 as column 4 minus column 5. It then sorts by that balance and totals it into
    ''' Button18.
    ''' </summary>
    Private Sub BalBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalBatch.Click

        BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BatchHeadTableAdapter.FillByBatchItemCode(DordaFenDBDataSet.BatchHead, ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)

        Dim Countp As Integer
        Countp = 0
        For Countp = 0 To BatchHeadDataGridView.RowCount - 1
            BatchHeadDataGridView.Rows(Countp).Cells(3).Value = (Val(BatchHeadDataGridView.Rows(Countp).Cells(4).Value) - Val(BatchHeadDataGridView.Rows(Countp).Cells(5).Value))
        Next

        ' The sort comes after the balances are written because its key is the column just
        ' computed. Descending order puts the batch with the most stock on top.
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns.Item(3), System.ComponentModel.ListSortDirection.Descending)

        ' The caption names the branch whose transactions fed the batch figures.
        Button16.Text = "Stock On Batches,  BRANCH - " + BranchHeadTblDataGridView.CurrentRow.Cells(0).Value

        Dim y As Integer
        y = 0
        Dim totalbat As String
        Dim m As String
        totalbat = 0
        ' Totals the batch balances with the same String-based accumulation as
        ' BalLocationStk_Click.
        For y = 0 To BatchHeadDataGridView.RowCount - 1
            totalbat = totalbat + BatchHeadDataGridView.Rows(y).Cells(3).Value
        Next
        m = totalbat
        Button18.Text = m

        ' Restores the wait cursor set by LoadBtn_Click or by the branch grid click handler.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Loads batches for the item code typed in BatchItemCodeToolStripTextBox and shows any error
    ''' in a message box.
    ''' </summary>
    Private Sub FillByBatchItemCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByBatchItemCodeToolStripButton.Click
        Try
            BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, BatchItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a full load (Label1 "b"), clicking content in a branch row reruns batch in, batch out
    ''' and batch balance for that branch. After Button22 ("a"), such clicks do nothing.
    ''' </summary>
    Private Sub BranchHeadTblDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BranchHeadTblDataGridView.CellContentClick
        If Label1.Text = "b" Then
            Cursor = Cursors.WaitCursor
            BatchStkinbtn_Click(sender, e)
        End If
    End Sub

    Private Sub summarypnl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles summarypnl.Paint

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        Close()

    End Sub

    ''' <summary>
    ''' On each activation, RectangleShape2 is stretched to the form's current size and placed at
    ''' its top-left corner.
    ''' </summary>
    Private Sub QuickItemSearch_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' Runs the search once per enabling. Finally turns the timer off even if the search throws, so
    ''' a failing search is not repeated on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try
            serchbtn_Click(sender, e)
        Finally
            Timer1.Enabled = False
        End Try

    End Sub

    ''' <summary>
    ''' Enter starts the search only while SearchText2 has focus. Ctrl+G shows the item grid's
    ''' column 3 when ShowCostCtrG reads "Allow" and starts ShowCostTimer, whose tick hides the
    ''' column again.
    ''' </summary>
    Private Sub QuickItemSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter And SearchText2.Focused Then
            serchbtn_Click(sender, e)
        End If

        If e.Control = True AndAlso e.KeyCode = Keys.G Then

            If ShowCostCtrG.Text = "Allow" Then
                ItemHeadTblDataGridView.Columns(3).Visible = True
                ShowCostTimer.Enabled = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Shorter chain started by Button22: branch in, branch out and branch balance, with no
    ''' location or batch steps. The SQL matches StkInBtn_Click. This handler expects a selected
    ''' item row, and any SQL error propagates out of it.
    ''' </summary>
    Private Sub stockin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stockin2.Click

        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE BranchHeadTbl SET BranchStkIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3


        con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con250.State = ConnectionState.Open Then
            con250.Close()
        End If
        con250.Open()
        cmd250 = con250.CreateCommand
        cmd250.CommandType = CommandType.Text
        cmd250.CommandText = NewPostSQLStatementLOC
        cmd250.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd250.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd250.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd250.ExecuteNonQuery()
        con250.Close()

        con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con251.State = ConnectionState.Open Then
            con251.Close()
        End If
        con251.Open()
        cmd251 = con251.CreateCommand
        cmd251.CommandType = CommandType.Text
        cmd251.CommandText = "Update BranchHeadTbl SET BranchStkIN = '0' Where BranchStkIN Is NULL;"
        cmd251.ExecuteNonQuery()
        con251.Close()

        stockout2_Click(sender, e)

    End Sub

    Private Sub stockout2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stockout2.Click

        Dim itemcodes As String
        itemcodes = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value

        Dim NewPostSQLLOC0 As String
        NewPostSQLLOC0 = " BEGIN"
        Dim NewPostSQLLOC1 As String
        NewPostSQLLOC1 = " UPDATE BranchHeadTbl SET BranchStkOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = BranchName AND MItemCode = @ItemCode and MDate between @OldDate And @NewDate);"
        Dim NewPostSQLLOC2 As String
        NewPostSQLLOC2 = " SET @Counter = @Counter +1"
        Dim NewPostSQLLOC3 As String
        NewPostSQLLOC3 = " END"

        Dim NewPostSQLStatementLOC As String
        NewPostSQLStatementLOC = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & NewPostSQLLOC0 & NewPostSQLLOC1 & NewPostSQLLOC2 & NewPostSQLLOC3

        con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con253.State = ConnectionState.Open Then
            con253.Close()
        End If
        con253.Open()
        cmd253 = con253.CreateCommand
        cmd253.CommandType = CommandType.Text
        cmd253.CommandText = NewPostSQLStatementLOC
        cmd253.Parameters.AddWithValue("@ItemCode", If(itemcodes, ""))
        cmd253.Parameters.AddWithValue("@OldDate", OldDate.Value.Date)
        cmd253.Parameters.AddWithValue("@NewDate", NewDate.Value.Date)
        cmd253.ExecuteNonQuery()
        con253.Close()

        con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con252.State = ConnectionState.Open Then
            con252.Close()
        End If
        con252.Open()
        cmd252 = con252.CreateCommand
        cmd252.CommandType = CommandType.Text
        cmd252.CommandText = "Update BranchHeadTbl SET BranchStkOUT = '0' Where BranchStkOUT Is NULL;"
        cmd252.ExecuteNonQuery()
        con252.Close()

        balstk2_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Like BalanceBtn_Click, but it does not go on to locations. It totals the branch balances
    ''' into Button2's caption and restores the cursor, which ends the short chain.
    ''' </summary>
    Private Sub balstk2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles balstk2.Click

        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)

        Dim Countb As Integer
        Countb = 0
        For Countb = 0 To BranchHeadTblDataGridView.RowCount - 1

            BranchHeadTblDataGridView.Rows(Countb).Cells(1).Value = (Val(BranchHeadTblDataGridView.Rows(Countb).Cells(2).Value) - Val(BranchHeadTblDataGridView.Rows(Countb).Cells(3).Value))
        Next

        ComboBox1.Text = MdiMainFrm.branchlbl.Text


        Dim x As Integer
        x = 0
        Dim total As String
        Dim k As String
        total = 0
        For x = 0 To BranchHeadTblDataGridView.RowCount - 1

            ' Accumulates the branch balances with the same String-based arithmetic as the
            ' location total.
            total = total + BranchHeadTblDataGridView.Rows(x).Cells(1).Value

        Next
        k = total

        Button2.Text = k

        Cursor = Cursors.Default


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Label1 becomes "a" only after the short chain returns, so later branch grid clicks do not
    ''' start the batch steps.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Cursor = Cursors.WaitCursor
        stockin2_Click(sender, e)
        Label1.Text = "a"

    End Sub

    Private Sub PermissionTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermissionTimer.Tick

        ' Turns the timer off at its first tick, so it fires once per enabling.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If

    End Sub

    Private Sub ShowCostTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCostTimer.Tick

        ' Hides the column again and stops the timer. If ShowCostCtrG no longer reads "Allow", the
        ' timer keeps running and the column stays visible.
        If ShowCostCtrG.Text = "Allow" Then
            ItemHeadTblDataGridView.Columns(3).Visible = False
            ShowCostTimer.Enabled = False
        End If

    End Sub
End Class
