' Job D8: the stock transfer request dashboard (Transactions > Stock Transfer Request) lists the
' requests other branches made to this branch, with the stock this branch has of each item.
Public Class TransferRequestTests

    ' D8: two requests from another branch to ours; Generate lists them, and each row the user
    ' steps on shows its own item's stock at the branch.
    <Fact>
    Public Sub EachRequestRowShowsItsAvailableStock()
        EnsureCompany()
        Dim items = {NewItem(40, 100), NewItem(10, 25)}
        StockIn(items(0), 7)
        StockIn(items(1), 4)
        Dim from = "B" & Guid.NewGuid().ToString("N").Substring(0, 8)
        For Each item In items
            VExec("INSERT INTO StockOrderRequest (ORDate, ORBranch, ORToBranch, OrItmName, ORItemCode, ORReqQty, ORStatus) SELECT @p0, @p1, @p2, ItemName, ItemCode, 1, 'Requested' FROM ItemHeadTbl WHERE ItemName = @p3", Date.Today, from, Branch, item)
        Next
        Dim dash = Global.DordaFen.My.MyProject.Forms.StockTransferRequestDashboardFrm
        Try
            ' The first start also opens the classic home, which hides the main window.
            Dim main = MainWindow.Open()
            If Not main.Visible Then main = MainWindow.Open()
            main.StockTransferRequestToolStripMenuItem.PerformClick()
            Pump(3, Function() dash.Visible)
            dash.GenerateBtn.PerformClick()
            Dim grid = dash.StockOrderRequestDataGridView
            Pump(3, Function() grid.RowCount > 0)
            Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(2).Value) = from).ToList()
            Assert.Equal(2, rows.Count)
            For Each row In rows
                grid.CurrentCell = row.Cells(2)
                Pump(0.3)
            Next
            Assert.Equal({7.0, 4.0}, rows.Select(Function(r) Val(Convert.ToString(r.Cells(11).Value))).ToArray())
        Finally
            If dash.Visible Then dash.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
