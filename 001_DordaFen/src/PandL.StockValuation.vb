' Computes opening and closing stock values for the profit and loss form, and handles the form's
' small display toggles. A chain of routines starting at openingin_Click writes per-item inward
' and outward quantity totals into ItemHeadTbl.StockIN and StockOUT for a date window. It then
' reloads the table into the grid, values each row and sums the values into OpeningStk, and
' repeats the same steps for the closing window into ClosingStk. Rows are limited to the branch in
' BranchCombo unless AllCheck is ticked. The steps share the StockIN and StockOUT columns, so each
' grid read depends on the updates that ran just before it, and the last step picks the report
' figures by radio button before calling Drbtn_Click.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class PandL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the register modally, so this handler waits until that form is closed.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        PhycicalStockValueRegister.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts the valuation chain. Each routine ends by calling the next, so running this one
    ''' recomputes both the opening and the closing figures. The opening window runs from OldDate
    ''' through the day before StartDate.
    ''' </summary>
    Private Sub openingin_Click(sender As Object, e As EventArgs)

        ' Sets the end of the opening window. openingout_Click reads OpeningstkLastDate, so this
        ' line must run before it. If StartDate is the 10th, the window ends on the 9th, so
        ' movements on the start date count toward closing stock and not opening stock.
        OpeningstkLastDate.Value = StartDate.Value.AddDays(-1)
        ' The yyyyMMdd form is read by SQL Server as the same date whatever the server's language
        ' or date-format settings.
        Dim startdt As String = OldDate.Value.ToString("yyyyMMdd")
        Dim lastdt As String = OpeningstkLastDate.Value.ToString("yyyyMMdd")
        If AllCheck.Checked = False Then
            Dim bbrancch As String = BranchCombo.Text
            Dim beg10 As String = " BEGIN"
            ' For every item row, the correlated subquery sums the inward quantities for the
            ' chosen branch whose MItemCode matches that row's ItemCode. An item with no matching
            ' movements gets NULL from SUM, and the follow-up update turns that NULL into zero.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" & startdt & "' And '" & lastdt & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            ' Wraps the UPDATE in a WHILE loop that runs it 50 times. The statement does not use
            ' @Counter, so every pass writes the same sums.
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            ' Closing an already open connection first keeps Open from throwing on a second run.
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            ' CreateCommand returns a new command, so the @Branch parameter added below does not
            ' pile up across repeated runs.
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = sql10
            ' The branch name goes in as a parameter. The dates are embedded as yyyyMMdd text,
            ' and BETWEEN includes both end dates.
            cmd250.Parameters.AddWithValue("@Branch", bbrancch)
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            ' Needed because SUM over no rows yields NULL. Without it, the grid arithmetic in
            ' openingstkbtn_Click would meet empty values instead of zero for items with no inward
            ' movement.
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        If AllCheck.Checked = True Then
            Dim allbb As String = "displayallbranches"
            Dim beg10 As String = " BEGIN"
            ' All-branches variant. Any MBranch value other than the literal marker is counted, so
            ' no parameter is bound. Rows whose MBranch is NULL fail the <> test and are left out.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & allbb & "' and MDate between '" & startdt & "' And '" & lastdt & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = sql10
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        ' Moves on to the outward totals for the same opening window.
        openingout_Click(sender, e)
    End Sub

    Private Sub openingout_Click(sender As Object, e As EventArgs)

        If AllCheck.Checked = False Then
            Dim bbrancch As String = BranchCombo.Text
            Dim beg10 As String = " BEGIN"
            ' Reads the window back from OpeningstkLastDate, which openingin_Click set. StockOUT
            ' therefore holds outward quantity from OldDate through the day before StartDate.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = sql10
            cmd251.Parameters.AddWithValue("@Branch", bbrancch)
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            ' Same NULL-to-zero step as for StockIN, so items with no outward movement value
            ' correctly.
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        If AllCheck.Checked = True Then
            Dim allbb As String = "displayallbranches"
            Dim beg10 As String = " BEGIN"
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & allbb & "' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = sql10
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        ' Values the opening stock now that StockIN and StockOUT both hold opening-window totals.
        openingstkbtn_Click(sender, e)
    End Sub

    Private Sub openingstkbtn_Click(sender As Object, e As EventArgs)

        ' Refills ItemHeadTbl so the grid shows the StockIN and StockOUT values just written on
        ' the server. The filter hides the placeholder row whose ItemCode is 'Display All Items',
        ' so that row does not enter the total.
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl)
        ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'"


        Dim p As Integer = 0
        ' For each row, cell 3 becomes cell 14 minus cell 15, and cell 11 becomes cell 3 times
        ' cell 5. For example, 120 and 45 give 75, and with 10 in cell 5 the row's value is 750.
        ' The arithmetic depends on the grid's column order.
        For p = 0 To ItemHeadTblDataGridView.RowCount - 1
            ItemHeadTblDataGridView.Rows(p).Cells(3).Value = Val(ItemHeadTblDataGridView.Rows(p).Cells(14).Value) - Val(ItemHeadTblDataGridView.Rows(p).Cells(15).Value)
            ItemHeadTblDataGridView.Rows(p).Cells(11).Value = ItemHeadTblDataGridView.Rows(p).Cells(3).Value() * ItemHeadTblDataGridView.Rows(p).Cells(5).Value()
        Next

        Dim total As String
        total = 0
        ' Adds cell 11 over the rows the filter leaves visible. Val turns the accumulated total
        ' into a number for OpeningStk, so rows valued 750 and 300 show 1050.
        For i = 0 To ItemHeadTblDataGridView.RowCount - 1
            total += (ItemHeadTblDataGridView.Rows(i).Cells(11).Value)
        Next

        Dim ColsTot As String
        ColsTot = total
        OpeningStk.Text = Val(total)

        ' Moves on to the closing window, which overwrites StockIN and StockOUT on the server.
        closingin_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The closing window runs from OldDate through EndDate. Closing stock therefore counts every
    ''' movement from the same start as opening stock up to the end of the report period.
    ''' </summary>
    Private Sub closingin_Click(sender As Object, e As EventArgs)

        Dim startdt As String = OldDate.Value.ToString("yyyyMMdd")
        Dim lastdt As String = EndDate.Value.ToString("yyyyMMdd")
        If AllCheck.Checked = False Then
            Dim bbrancch As String = BranchCombo.Text
            Dim beg10 As String = " BEGIN"
            ' Same per-item inward sum as the opening step, differing only in its end date.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" & startdt & "' And '" & lastdt & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = sql10
            cmd250.Parameters.AddWithValue("@Branch", bbrancch)
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        If AllCheck.Checked = True Then
            Dim allbb As String = "displayallbranches"
            Dim beg10 As String = " BEGIN"
            ' Builds the dates straight from the pickers, which gives the same window as startdt
            ' and lastdt above.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & allbb & "' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = sql10
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        ' Moves on to the outward totals for the closing window.
        closingout_Click(sender, e)
    End Sub

    Private Sub closingout_Click(sender As Object, e As EventArgs)

        If AllCheck.Checked = False Then
            Dim bbrancch As String = BranchCombo.Text
            Dim beg10 As String = " BEGIN"
            ' Outward totals from OldDate through EndDate, matching the window used in
            ' closingin_Click.
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = sql10
            cmd251.Parameters.AddWithValue("@Branch", bbrancch)
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        If AllCheck.Checked = True Then
            Dim allbb As String = "displayallbranches"
            Dim beg10 As String = " BEGIN"
            Dim up10 As String = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & allbb & "' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim count10 As String = " SET @Counter = @Counter +1"
            Dim end10 As String = " END"
            Dim sql10 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & beg10 + up10 + count10 + end10
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = sql10
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        ' Values the closing stock from the totals just written.
        closingload_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Values the closing stock the same way openingstkbtn_Click values the opening stock and
    ''' writes the total to ClosingStk. It then chooses the figures that go to the report boxes.
    ''' </summary>
    Private Sub closingload_Click(sender As Object, e As EventArgs)
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl)
        ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'"


        Dim B As Integer = 0
        ' Same row arithmetic as the opening step, now on closing-window quantities. The refill
        ' above replaces the grid values from the opening run.
        For B = 0 To ItemHeadTblDataGridView.RowCount - 1
            ItemHeadTblDataGridView.Rows(B).Cells(3).Value = Val(ItemHeadTblDataGridView.Rows(B).Cells(14).Value) - Val(ItemHeadTblDataGridView.Rows(B).Cells(15).Value)
            ItemHeadTblDataGridView.Rows(B).Cells(11).Value = ItemHeadTblDataGridView.Rows(B).Cells(3).Value() * ItemHeadTblDataGridView.Rows(B).Cells(5).Value()
        Next

        Dim total As String
        total = 0
        For i = 0 To ItemHeadTblDataGridView.RowCount - 1
            total += (ItemHeadTblDataGridView.Rows(i).Cells(11).Value)
        Next

        Dim ColsTot As String
        ColsTot = total
        ClosingStk.Text = Val(total)

        ItemHeadTblBindingSource.MoveFirst()

        ' RadioButton1 uses both computed totals. RadioButton2 takes both figures from the amount
        ' text boxes. RadioButton3 pairs the text-box opening figure with the computed closing
        ' figure. If none is checked, the report boxes keep their previous text.
        If RadioButton1.Checked = True Then
            OPeningStockTxt.Text = OpeningStk.Text
            ClossingStockTxt.Text = ClosingStk.Text
        End If
        If RadioButton2.Checked = True Then
            OPeningStockTxt.Text = OpeningStockAmountTextBox.Text
            ClossingStockTxt.Text = ClossingStockAmountTextBox.Text
        End If

        If RadioButton3.Checked = True Then
            OPeningStockTxt.Text = OpeningStockAmountTextBox.Text
            ClossingStockTxt.Text = ClosingStk.Text
        End If

        ' Calls Drbtn_Click once the report boxes hold their opening and closing stock figures.
        Drbtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Columns 1 and 2 are shown or hidden together on both balance sheet grids, so the two grids
    ''' stay aligned.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            BalanceSheetLiabilitiesDataGridView.Columns(1).Visible = True
            BalanceSheetLiabilitiesDataGridView.Columns(2).Visible = True
            BalanceSheetAssetsDataGridView.Columns(1).Visible = True
            BalanceSheetAssetsDataGridView.Columns(2).Visible = True
        Else
            BalanceSheetLiabilitiesDataGridView.Columns(1).Visible = False
            BalanceSheetLiabilitiesDataGridView.Columns(2).Visible = False
            BalanceSheetAssetsDataGridView.Columns(1).Visible = False
            BalanceSheetAssetsDataGridView.Columns(2).Visible = False
        End If
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' RadioButton2 and RadioButton3 both take a figure from a text box, so they show the register
    ''' link and StockValueCmb. RadioButton1 uses only computed totals and hides them.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        LinkLabel1.Visible = True
        StockValueCmb.Visible = True
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        LinkLabel1.Visible = True
        StockValueCmb.Visible = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        LinkLabel1.Visible = False
        StockValueCmb.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged

        ' The branch picker is hidden while AllCheck is ticked, because the all-branches queries
        ' never read BranchCombo.
        If AllCheck.Checked = True Then
            BranchCombo.Visible = False
        Else
            BranchCombo.Visible = True
        End If
    End Sub
End Class
