' Builds the stock and gross-profit section of a vertical profit and loss grid: an opening stock
' row, a closing stock row, then direct expense totals and a gross profit line. Each stock figure
' comes from one SQL Server query that nets debits against credits of the inventory ledger from
' OldDate. The query covers all branches when AllCheck is ticked, or only the branch in
' BranchCombo otherwise. The three methods form a chain, each calling the next once its rows are
' added, so rows appear in a fixed order and the totals include both stock rows. State is shared
' through the grid, its binding source and several form text boxes.
Imports System.CodeDom
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the opening stock rows and then starts the chain by calling getinventoryclstock, so
    ''' calling this method alone produces the whole section. The two branches of the If differ only
    ''' in whether the query filters on LedBranch.
    ''' </summary>
    Public Sub GetInventoryOPStock()
        If AllCheck.Checked = True Then
            Try
                ' The connection string is the text of a control on Form1 with a persist security
                ' setting appended, so that control must hold a valid SQL Server connection string
                ' before this runs.
                Dim SqlConnectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"
                Using SqlConnection As New SqlClient.SqlConnection With {
            .ConnectionString = SqlConnectionString
        }
                    ' ISNULL around each SUM makes the query return 0 rather than NULL when no
                    ' ledger line matches. For example, no inventory entries in the date range
                    ' give a balance of 0, and more debits than credits give a positive figure.
                    Dim sqlQuery As String = "
    SELECT 
        ISNULL(SUM(LedDr),0) - ISNULL(SUM(LedCr),0) AS Balance
    FROM LedgerMainTBL
    WHERE LedLedgerName = @LedgerName
      AND LedDate BETWEEN @StartDate AND @EndDate"
                    Using sqlCmd As New SqlClient.SqlCommand(sqlQuery, SqlConnection)
                        sqlCmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                        sqlCmd.Parameters.AddWithValue("@LedgerName", "Inventory")
                        sqlCmd.Parameters.AddWithValue("@StartDate", OldDate.Value.Date)
                        sqlCmd.Parameters.AddWithValue("@EndDate", PandLEndDate.Value.Date)
                        SqlConnection.Open()

                        Dim result = sqlCmd.ExecuteScalar()
                        Dim openingStock As Decimal = 0
                        ' The DBNull test is a second guard, since the ISNULL in the query already
                        ' turns an empty sum into 0.
                        If result IsNot DBNull.Value Then
                            openingStock = Convert.ToDecimal(result)
                        End If

                        ' Any exception in this Try is caught and shown, and no stock rows and no
                        ' totals are added.
                        SqlConnection.Close()

                        ' Two rows are added: a spacer of blanks and the labelled row. Each write
                        ' goes to CurrentRow, so it relies on the row just added by AddNew being
                        ' current after SelectNewRow.
                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Opening Stock"
                        ' Opening stock goes in column 6, the debit side that NetDirectExpenses
                        ' sums, with 0 in column 7 so the credit sum is unaffected.
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = openingStock
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = 0
                        ' Called inside the Using blocks but after this connection is closed; the
                        ' next method opens its own connection.
                        getinventoryclstock()
                    End Using
                End Using

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        Else
            Try
                Dim SqlConnectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"
                Using SqlConnection As New SqlConnection With {
                    .ConnectionString = SqlConnectionString
                }
                    ' Same query as above with a LedBranch filter, so only ledger lines of the
                    ' branch named in BranchCombo count; a branch name with no matching rows gives
                    ' 0.
                    Dim sqlQuery As String = "
                SELECT 
                    ISNULL(SUM(LedDr),0) - ISNULL(SUM(LedCr),0) AS Balance
                FROM LedgerMainTBL
                WHERE LedBranch = @Branch
                  AND LedLedgerName = @LedgerName
                  AND LedDate BETWEEN @StartDate AND @EndDate
            "
                    Using sqlCmd As New SqlCommand(sqlQuery, SqlConnection)
                        sqlCmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                        sqlCmd.Parameters.AddWithValue("@LedgerName", "Inventory")
                        sqlCmd.Parameters.AddWithValue("@StartDate", OldDate.Value.Date)
                        sqlCmd.Parameters.AddWithValue("@EndDate", PandLEndDate.Value.Date)
                        SqlConnection.Open()

                        Dim result = sqlCmd.ExecuteScalar()
                        Dim openingStock As Decimal = 0
                        If result IsNot DBNull.Value Then
                            openingStock = Convert.ToDecimal(result)
                        End If

                        SqlConnection.Close()

                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Opening Stock"
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = openingStock
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = 0
                        getinventoryclstock()
                    End Using
                End Using

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Adds the closing stock row and then calls NetDirectExpenses. The query matches the opening
    ''' one except that its end date comes from EndDate rather than PandLEndDate, so both figures
    ''' are running balances from OldDate that differ only in how far their ranges reach.
    ''' </summary>
    Public Sub getinventoryclstock()
        If AllCheck.Checked = True Then
            Try
                'get Inventory closing stock
                Dim SqlConnectionString As String = Form1.DTConText.Text & ";persist security info=true"

                Using SqlConnection As New SqlClient.SqlConnection With {
    .ConnectionString = SqlConnectionString
}
                    Dim sqlQuery As String = "
    SELECT 
        ISNULL(SUM(leddr), 0) - ISNULL(SUM(ledcr), 0) AS balance
    FROM ledgermaintbl
    WHERE ledledgername = @ledgername
      AND leddate BETWEEN @startdate AND @enddate
"
                    Using sqlCmd As New SqlClient.SqlCommand(sqlQuery, SqlConnection)

                        sqlCmd.Parameters.AddWithValue("@branch", BranchCombo.Text)
                        ' The ledger name here is lower case; it matches rows stored as Inventory
                        ' only where the column's collation ignores case, which also holds for the
                        ' lower-case table and column names.
                        sqlCmd.Parameters.AddWithValue("@ledgername", "inventory")
                        sqlCmd.Parameters.AddWithValue("@startdate", OldDate.Value.Date)
                        sqlCmd.Parameters.AddWithValue("@enddate", EndDate.Value.Date)

                        SqlConnection.Open()
                        Dim result = sqlCmd.ExecuteScalar()

                        Dim exCloseStock As Decimal = 0
                        If result IsNot DBNull.Value Then
                            exCloseStock = Convert.ToDecimal(result)
                        End If
                        SqlConnection.Close()

                        ' Add to DataGridView (right side)
                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Closing Stock"
                        ' Closing stock goes on the credit side, column 7, with 0 debit, mirroring
                        ' the opening row, so it raises the credit total and the gross profit
                        ' computed next.
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = 0
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = exCloseStock
                        ' Must run after this row is added, because NetDirectExpenses totals every
                        ' row in the grid at the time it is called.
                        NetDirectExpenses()
                    End Using
                End Using

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        Else
            Try
                'get Inventory closing stock
                Dim SqlConnectionString As String = Form1.DTConText.Text & ";persist security info=true"
                Using SqlConnection As New SqlConnection With {
        .ConnectionString = SqlConnectionString
    }
                    Dim sqlQuery As String = "
                select 
                    isnull(sum(leddr),0) - isnull(sum(ledcr),0) as balance
                from ledgermaintbl
                where ledbranch = @branch
                  and ledledgername = @ledgername
                  and leddate between @startdate and @enddate
            "
                    Using sqlCmd As New SqlCommand(sqlQuery, SqlConnection)
                        ' Branch-filtered form of the closing stock query, using the same
                        ' parameters as the opening stock query apart from the end date.
                        sqlCmd.Parameters.AddWithValue("@branch", BranchCombo.Text)
                        sqlCmd.Parameters.AddWithValue("@ledgername", "inventory")
                        sqlCmd.Parameters.AddWithValue("@startdate", OldDate.Value.Date)
                        sqlCmd.Parameters.AddWithValue("@enddate", EndDate.Value.Date)
                        SqlConnection.Open()

                        Dim result = sqlCmd.ExecuteScalar()

                        Dim exCloseStock As Decimal = 0
                        If result IsNot DBNull.Value Then
                            exCloseStock = Convert.ToDecimal(result)
                        End If

                        SqlConnection.Close()

                        ' Add to DataGridView (right side)
                        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "          Closing Stock"
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(6).Value = 0
                        PandLVerticalTBLDataGridView.CurrentRow.Cells(7).Value = exCloseStock
                        NetDirectExpenses()
                    End Using
                End Using


            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Totals the grid's debit and credit columns, writes net direct expense figures to text boxes,
    ''' and appends a summary block and a gross profit line. It then sets GrossProfitTxt and calls
    ''' ScrollTreeViewNodes4. Every row in the grid at the time is counted, including any rows added
    ''' before the stock rows.
    ''' </summary>
    Private Sub NetDirectExpenses()
        Dim TotalDrxc As String
        Dim TotalCrxc As String
        ' The totals are Strings; when a cell holds a number, late-bound addition to "0" adds
        ' numerically and stores the result back as text, for example "0" plus 1500 becomes
        ' "1500".
        Dim TotalDr As String = 0
        For i As Integer = 0 To PandLVerticalTBLDataGridView.RowCount - 1

            TotalDr += PandLVerticalTBLDataGridView.Rows(i).Cells(6).Value

        Next
        ' Direct income in DirectIncDrTXT is subtracted from the raw debit total, and Val gives 0
        ' for empty text. For example, a debit column summing to 1500 and a box holding 200 put
        ' 1300 in DirectExpDrTxt.
        TotalDrxc = TotalDr - Val(DirectIncDrTXT.Text)
        DirectExpDrTxt.Text = TotalDrxc
        Dim TotalCr As String = 0
        For i As Integer = 0 To PandLVerticalTBLDataGridView.RowCount - 1

            TotalCr += PandLVerticalTBLDataGridView.Rows(i).Cells(7).Value

        Next
        ' The credit side mirrors the debit side: the column 7 total less DirectIncCrTXT.
        TotalCrxc = TotalCr - Val(DirectIncCrTXT.Text)
        DirectExpCrTxt.Text = TotalCrxc

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' The block lists net debit, net credit and their difference; for example, 1300 and 900
        ' give a Total of 400.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "Total Direct Expenses"
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & Val(TotalDrxc)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & Val(TotalCrxc)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' Subtraction binds tighter than &, so the difference is computed first and then appended
        ' to the label.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & Val(TotalDrxc) - Val(TotalCrxc)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        '-----------------------------------
        '   GROSS PROFIT AND LOSS
        '-----------------------------------
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        ' Gross profit uses the raw column totals, not the net ones, so the direct income boxes do
        ' not change it; for example, credits of 2000 and debits of 1500 give 500.
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Gross Profit : " & Val(TotalCr) - Val(TotalDr)
        MonoGrid.SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        PandLVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "

        ' The same expression feeds GrossProfitTxt, so the grid line and the text box show the
        ' same figure.
        GrossProfitTxt.Text = Val(TotalCr) - Val(TotalDr)
        ScrollTreeViewNodes4()
    End Sub

End Class
End Namespace
