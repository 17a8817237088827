' Recomputes ledger credit totals and balances, then values opening and closing stock, all by
' running SQL updates against the head tables and reloading them into the form's grids. Control
' runs as a chain: CrBTN_Click calls BalBtn_Click, which calls OKBtn_Click, which picks a stock
' path from stockvaluationcmb. On the item-cost path, StkInBtn_Click calls OutBtn_Click, then
' Button34_Click, closingin_Click, closingout_Click and closingload_Click, and the last one opens
' a report chosen by radio button. Later stages overwrite the StockIN and StockOUT columns that
' earlier stages wrote. The stages also share the form-level connection and command fields and the
' OpeningstkLastDate picker.
Imports System.Data.SqlClient

Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Fills LedgerHeadTbl.TotalCredit for the chosen branch or for all branches over a date window,
  ''' then continues the chain into BalBtn_Click. Each button further down the chain can also be
  ''' clicked on its own, and it then runs only from that step onward.
  ''' </summary>
  Private Sub CrBTN_Click(sender As System.Object, e As System.EventArgs) Handles CrBTN.Click

      ' With CarryCheck clear the credit window is StartDate to EndDate; with it checked the block
      ' below uses OldDate to EndDate instead, carrying earlier movements into the totals.
      If CarryCheck.Checked = False Then
        If AllCheck.Checked = False Then


          ' The branch name goes to SQL Server as the @Branch parameter, not inside the SQL text.
          ' The dates are written in as 'yyyyMMdd' strings, which SQL Server reads the same way
          ' under any language or date-format setting.
          Dim B1 As String = BranchCombo.Text
          Dim S1 As String = (" BEGIN")
          Dim S2 As String = (" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + Me.StartDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
          Dim S3 As String = (" SET @Counter = @Counter +1")
          Dim S4 As String = (" END")
          ' Builds a T-SQL batch that wraps the UPDATE in a WHILE loop of 50 passes. Each pass
          ' runs the same correlated SUM, so every pass writes the same values and the table ends
          ' as it would after one pass.
          Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4
          con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
          ' SqlConnection.Open throws on a connection that is already open, so any open state left
          ' by an earlier step is closed first.
          If con252.State = ConnectionState.Open Then con252.Close()
          con252.Open()
          ' CreateCommand returns a new SqlCommand, so the parameter list starts empty and @Branch
          ' is not added twice when the shared cmd252 field is reused.
          cmd252 = con252.CreateCommand
          cmd252.CommandType = CommandType.Text
          cmd252.CommandText = StrTRIG
          cmd252.Parameters.AddWithValue("@Branch", B1)
          cmd252.ExecuteNonQuery()
          con252.Close()
        Else
          Dim B1 As String = "All Branches"
          Dim S1 As String = (" BEGIN")
          ' For all branches, the filter keeps every ledger row whose LedBranch differs from the
          ' literal 'All Branches'. Rows whose LedBranch is NULL fail the <> test in SQL and are
          ' not summed.
          Dim S2 As String = (" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & B1 & "' and LedDate between '" + Me.StartDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
          Dim S3 As String = (" SET @Counter = @Counter +1")
          Dim S4 As String = (" END")
          Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4
          con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
          If con252.State = ConnectionState.Open Then con252.Close()
          con252.Open()
          cmd252 = con252.CreateCommand
          cmd252.CommandType = CommandType.Text
          cmd252.CommandText = StrTRIG
          ' This batch has no placeholders, so no parameter is bound here.
          cmd252.ExecuteNonQuery()
          con252.Close()
        End If


        con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con253.State = ConnectionState.Open Then con253.Close()
        con253.Open()
        cmd253 = con253.CreateCommand
        cmd253.CommandType = CommandType.Text
        ' SUM over no matching rows gives NULL. This step turns those NULLs into 0 so that
        ' BalBtn_Click's subtraction has a value. For example, a ledger with no credits in the
        ' window gets NULL here and then 0.
        cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;"
        cmd253.ExecuteNonQuery()
        con253.Close()

      End If


      If CarryCheck.Checked = True Then
        If AllCheck.Checked = False Then


          Dim B1 As String = BranchCombo.Text
          Dim S1 As String = (" BEGIN")
          ' Same as the uncarried case, but the window starts at OldDate, so movements before
          ' StartDate count toward TotalCredit.
          Dim S2 As String = (" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
          Dim S3 As String = (" SET @Counter = @Counter +1")
          Dim S4 As String = (" END")
          Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4
          con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
          If con252.State = ConnectionState.Open Then con252.Close()
          con252.Open()
          cmd252 = con252.CreateCommand
          cmd252.CommandType = CommandType.Text
          cmd252.CommandText = StrTRIG
          cmd252.Parameters.AddWithValue("@Branch", B1)
          cmd252.ExecuteNonQuery()
          con252.Close()
        Else
          Dim B1 As String = "All Branches"
          Dim S1 As String = (" BEGIN")
          Dim S2 As String = (" UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & B1 & "' and LedDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
          Dim S3 As String = (" SET @Counter = @Counter +1")
          Dim S4 As String = (" END")
          Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4
          con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
          If con252.State = ConnectionState.Open Then con252.Close()
          con252.Open()
          cmd252 = con252.CreateCommand
          cmd252.CommandType = CommandType.Text
          cmd252.CommandText = StrTRIG
          cmd252.ExecuteNonQuery()
          con252.Close()
        End If


        con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con253.State = ConnectionState.Open Then con253.Close()
        con253.Open()
        cmd253 = con253.CreateCommand
        cmd253.CommandType = CommandType.Text
        cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;"
        cmd253.ExecuteNonQuery()
        con253.Close()

      End If
      ' Balances must be recomputed after the credit totals change, so the chain goes on with
      ' BalBtn_Click.
      BalBtn_Click(sender, e)

  End Sub
  ''' <summary>
  ''' Sets LedStatementBalance to TotalDebit minus TotalCredit on every LedgerHeadTbl row, since the
  ''' UPDATE has no WHERE clause. It then refreshes the grid through OKBtn_Click.
  ''' </summary>
  Private Sub BalBtn_Click(sender As System.Object, e As System.EventArgs) Handles BalBtn.Click
        Dim S1 As String = (" BEGIN")
        ' TotalDebit is read as already stored, because nothing in this form writes it. For
        ' example, TotalDebit 500 and TotalCredit 320 give a balance of 180. If either side is
        ' NULL, the balance is NULL.
        Dim S2 As String = (" UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);")
        Dim S3 As String = (" SET @Counter = @Counter +1")
        Dim S4 As String = (" END")
        Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

        con254.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con254.State = ConnectionState.Open Then con254.Close()
        con254.Open()
        cmd254 = con254.CreateCommand
        cmd254.CommandType = CommandType.Text
        cmd254.CommandText = StrTRIG
        cmd254.ExecuteNonQuery()
        con254.Close()
        ' Reloads the ledger grid so that it shows the values just written.
        OKBtn_Click(sender, e)
    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click

        ' The table adapter gets the raw connection text, without the Persist Security Info suffix
        ' that the hand-built commands add.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        ' Sorts by the grid column at index 3, descending, so the order follows that column rather
        ' than load order.
        LedgerHeadTblDataGridView.Sort(LedgerHeadTblDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)

        ' The combo text must match one of these two strings exactly. Any other text refreshes the
        ' ledgers but computes no stock value.
        If stockvaluationcmb.Text = "By Vouchers Value" Then
            OpeningStockBtn_Click(sender, e)

        End If
        If stockvaluationcmb.Text = "By Item Cost" Then
            StkInBtn_Click(sender, e)

        End If

    End Sub
  Private Sub Button15_Click(sender As System.Object, e As System.EventArgs)
  End Sub

  Private Sub OpeningStk_TextChanged(sender As System.Object, e As System.EventArgs) Handles OpeningStk.TextChanged


  End Sub

  Private Sub ClosingStk_TextChanged(sender As System.Object, e As System.EventArgs) Handles ClosingStk.TextChanged

  End Sub

    ''' <summary>
    ''' Starts the item-cost stock path. It fills ItemHeadTbl.StockIN with inward quantities from
    ''' OldDate up to the day before StartDate, which is the opening window.
    ''' </summary>
    Private Sub StkInBtn_Click(sender As System.Object, e As System.EventArgs) Handles StkInBtn.Click

        ' The opening window ends one day before the period starts. For example, a StartDate on
        ' the 10th makes OpeningstkLastDate the 9th. OutBtn_Click reads this picker, so this line
        ' must run before it.
        OpeningstkLastDate.Value = StartDate.Value.AddDays(-1)


        If AllCheck.Checked = False Then
            Dim B1 As String = BranchCombo.Text

            Dim S1 As String = (" BEGIN")
            ' This is a correlated update on MItemCode = ItemCode, with the branch bound as
            ' @Branch. Items with no inward rows in the window get NULL here.
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.OpeningstkLastDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con250.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = StrTRIG
            cmd250.Parameters.AddWithValue("@Branch", B1)
            cmd250.ExecuteNonQuery()
            con250.Close()


            ' Replaces the NULL totals with 0 so that the later arithmetic in the grid has numbers
            ' for items with no movement.
            con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If
        If AllCheck.Checked = True Then
            ' For all branches, the filter keeps every transaction whose MBranch differs from
            ' 'displayallbranches'. Note that this literal differs from the 'All Branches' literal
            ' used for ledgers.
            Dim B1 As String = "displayallbranches"

            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & B1 & "' and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.OpeningstkLastDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con250.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = StrTRIG
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        ' The outward quantities for the same opening window come next.
        OutBtn_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Fills ItemHeadTbl.StockOUT for the opening window, OldDate to OpeningstkLastDate. When
    ''' clicked on its own, it uses whatever value StkInBtn_Click last left in OpeningstkLastDate.
    ''' </summary>
    Private Sub OutBtn_Click(sender As Object, e As EventArgs) Handles OutBtn.Click

        If AllCheck.Checked = False Then
            Dim B1 As String = BranchCombo.Text
            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.OpeningstkLastDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con251.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = StrTRIG
            cmd251.Parameters.AddWithValue("@Branch", B1)
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            ' Zeroes the NULL StockOUT totals, for the same reason as the StockIN reset.
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        If AllCheck.Checked = True Then
            Dim B1 As String = "displayallbranches"
            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & B1 & "' and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.OpeningstkLastDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con251.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = StrTRIG
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If


        ' Once both opening quantities are stored, the grid is reloaded and valued.
        Button34_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Loads the items and values opening stock per grid row. It sums the row values into
    ''' OpeningStk and then goes on to compute closing stock.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click

        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        ' The filter keeps the 'Display All Items' row out of the grid, so it is neither valued
        ' nor summed.
        ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'"
        For rows As Integer = 0 To ItemHeadTblDataGridView.RowCount - 1 Step 1
            ' The cell at index 3 becomes Val of cell 14 minus Val of cell 15. Val reads the
            ' leading numeric part of the text and gives 0 when there is none.
            ItemHeadTblDataGridView.Rows(rows).Cells(3).Value = Val(ItemHeadTblDataGridView.Rows(rows).Cells(14).Value) - Val(ItemHeadTblDataGridView.Rows(rows).Cells(15).Value)
            ' The cell at index 11 is that quantity times the cell at index 5. For example, cell
            ' 14 = 10, cell 15 = 4 and cell 5 = 2.5 give a quantity of 6 and a value of 15.
            ItemHeadTblDataGridView.Rows(rows).Cells(11).Value = ItemHeadTblDataGridView.Rows(rows).Cells(3).Value * ItemHeadTblDataGridView.Rows(rows).Cells(5).Value
        Next
        ' SumStk is a String, but VB's + with a numeric operand converts the string and adds
        ' numerically. The string then holds the running total as text.
        Dim SumStk As String
        SumStk = 0
        For sumrows As Integer = 0 To ItemHeadTblDataGridView.RowCount - 1 Step 1
            SumStk = SumStk + (ItemHeadTblDataGridView.Rows(sumrows).Cells(11).Value)
        Next
        Dim LastStk As String = SumStk

        ' The opening stock total is shown in OpeningStk and is kept only there. The next steps
        ' overwrite the StockIN and StockOUT columns.
        OpeningStk.Text = Val(SumStk)

        closingin_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Recomputes StockIN over the closing window, OldDate to EndDate, replacing the opening-window
    ''' values in ItemHeadTbl.
    ''' </summary>
    Private Sub closingin_Click(sender As Object, e As EventArgs) Handles closingin.Click

        If AllCheck.Checked = False Then
            Dim B1 As String = BranchCombo.Text

            Dim S1 As String = (" BEGIN")
            ' The window here runs up to EndDate rather than OpeningstkLastDate. Otherwise the
            ' update and branch filter match StkInBtn_Click.
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con250.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = StrTRIG
            cmd250.Parameters.AddWithValue("@Branch", B1)
            cmd250.ExecuteNonQuery()
            con250.Close()


            con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If
        If AllCheck.Checked = True Then
            Dim B1 As String = "displayallbranches"

            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & B1 & "' and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con250.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = StrTRIG
            cmd250.ExecuteNonQuery()
            con250.Close()

            con252.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;"
            cmd252.ExecuteNonQuery()
            con252.Close()
        End If

        ' The closing outward quantities must be stored before the grid is revalued.
        closingout_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Recomputes StockOUT over OldDate to EndDate, pairing with closingin_Click so that both
    ''' closing quantities cover the same window.
    ''' </summary>
    Private Sub closingout_Click(sender As Object, e As EventArgs) Handles closingout.Click

        If AllCheck.Checked = False Then
            Dim B1 As String = BranchCombo.Text
            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con251.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = StrTRIG
            cmd251.Parameters.AddWithValue("@Branch", B1)
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If


        If AllCheck.Checked = True Then
            Dim B1 As String = "displayallbranches"
            Dim S1 As String = (" BEGIN")
            Dim S2 As String = (" UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" & B1 & "' and MDate between '" + Me.OldDate.Value.ToString("yyyyMMdd") + "' And '" + Me.EndDate.Value.ToString("yyyyMMdd") + "');")
            Dim S3 As String = (" SET @Counter = @Counter +1")
            Dim S4 As String = (" END")
            Dim StrTRIG As String = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & S1 & S2 & S3 & S4

            con251.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then con251.Close()
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = StrTRIG
            cmd251.ExecuteNonQuery()
            con251.Close()

            con253.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con253.State = ConnectionState.Open Then con253.Close()
            con253.Open()
            cmd253 = con253.CreateCommand
            cmd253.CommandType = CommandType.Text
            cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;"
            cmd253.ExecuteNonQuery()
            con253.Close()
        End If

        ' Once both closing quantities are stored, the grid is valued again.
        closingload_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Values closing stock with the same per-row arithmetic as Button34_Click and writes the sum
    ''' to ClosingStk. It then opens whichever report its radio button selects.
    ''' </summary>
    Private Sub closingload_Click(sender As Object, e As EventArgs) Handles closingload.Click

        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'"
        For rows As Integer = 0 To ItemHeadTblDataGridView.RowCount - 1 Step 1
            ItemHeadTblDataGridView.Rows(rows).Cells(3).Value = Val(ItemHeadTblDataGridView.Rows(rows).Cells(14).Value) - Val(ItemHeadTblDataGridView.Rows(rows).Cells(15).Value)
            ItemHeadTblDataGridView.Rows(rows).Cells(11).Value = ItemHeadTblDataGridView.Rows(rows).Cells(3).Value * ItemHeadTblDataGridView.Rows(rows).Cells(5).Value
        Next
        Dim SumStk As String
        SumStk = 0
        For sumrows As Integer = 0 To ItemHeadTblDataGridView.RowCount - 1 Step 1
            SumStk = SumStk + (ItemHeadTblDataGridView.Rows(sumrows).Cells(11).Value)
        Next
        Dim LastStk As String = SumStk

        ClosingStk.Text = Val(SumStk)

        ' Puts the item binding back on its first row after the grid cells have been rewritten.
        ItemHeadTblBindingSource.MoveFirst()

        ' Each radio button is checked on its own, and the matching report routine runs. If no
        ' button is checked, no report opens.
        If RadioButton1.Checked = True Then
            TBBtn_Click(sender, e)
        End If
        If RadioButton2.Checked = True Then
            PLBtn_Click(sender, e)
        End If
        If RadioButton3.Checked = True Then
            Bsheet_Click(sender, e)
        End If

    End Sub
  Private Sub AccTBtblDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AccTBtblDataGridView.CellContentClick

  End Sub
  ''' <summary>
  ''' Opens the statement of the double-clicked account, after a user-permission check and a package
  ''' check.
  ''' </summary>
  Private Sub AccTBtblDataGridView_DoubleClick(sender As System.Object, e As System.EventArgs) Handles AccTBtblDataGridView.DoubleClick

    con21.ConnectionString = Form1.DTConText.Text
    If con21.State = ConnectionState.Open Then con21.Close()
    con21.Open()
    cmd21 = con21.CreateCommand
    cmd21.CommandType = CommandType.Text
    ' Looks up the current user's PView value for the 'Statement Of Accounts' entry, with the user
    ' name bound as a parameter.
    cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Statement Of Accounts'"
    cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)
    ' ExecuteNonQuery runs the SELECT and discards its rows. ExecuteReader below runs it again to
    ' read the value.
    cmd21.ExecuteNonQuery()
    Dim MyReader21 As SqlDataReader
    Dim Permiss21 As String = Nothing
    MyReader21 = cmd21.ExecuteReader
    If MyReader21.Read Then
      Permiss21 = MyReader21.Item(0).ToString
    End If
    con21.Close()
    ' Only the exact value "Block" denies access. If the user has no row, Permiss21 stays Nothing
    ' and the code goes on.
    If Permiss21 = "Block" Then
      MsgBox("User permission denied.")
      Exit Sub
    End If



    Dim PName As String = MdiMainFrm.PackageLBL.Text
    ' Under the "POS" package the form shows a message and closes itself, and no statement opens.
    If PName = "POS" Then
      MsgBox("For accessing this feature, Required to upgrade your package.")
      Me.Close()
    Else
      ' The account name comes from the cell at index 2 of the current row. A statement for a
      ' single branch is set up with this form's branch and dates.
      StandardStatement.AccountNameLBL.Text = AccTBtblDataGridView.CurrentRow.Cells(2).Value()
      StandardStatement.AllCheck.Checked = False
      StandardStatement.BranchCombo.Text = BranchCombo.Text
      StandardStatement.StartDate.Value = Me.StartDate.Value
      StandardStatement.EndDate.Value = Me.EndDate.Value
      ' If the statement form is minimized it is maximized; otherwise Show brings it up.
      If StandardStatement.WindowState = FormWindowState.Minimized Then
        StandardStatement.WindowState = FormWindowState.Maximized
      Else
        StandardStatement.Show()
      End If
    End If

  End Sub

  ''' <summary>
  ''' Opens the stock form that matches the selected valuation method as a child of MdiMainFrm. If
  ''' neither text matches, nothing opens.
  ''' </summary>
  Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    If stockvaluationcmb.Text = "By Vouchers Value" Then
      StockValueFrm.MdiParent = MdiMainFrm
      StockValueFrm.Show()
    End If

    If stockvaluationcmb.Text = "By Item Cost" Then
      StockRptFrm.MdiParent = MdiMainFrm
      StockRptFrm.Show()
    End If

  End Sub

End Class
