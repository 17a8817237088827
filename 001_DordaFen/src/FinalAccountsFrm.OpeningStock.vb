' Works out the stock value a period opens with. It takes the day before StartDate as the cut-off
' and, for each voucher type, sums MTotalCost in TransactionsTBL from OldDate through that
' cut-off. Each sum is shown in its own text box. The inbound boxes are then added together, the
' outbound ones are subtracted, and the net figure is copied into OpeningStk. Every query runs in
' turn on the form's shared con connection and cmd command, opening and closing con each time.
' Only after every figure is on the form does control pass to ClosingStkBtn_Click.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Data
Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    Private Sub OpeningStockBtn_Click(sender As Object, e As EventArgs) Handles OpeningStockBtn.Click

        ' The range ends the day before the period starts, so the period's first day is not
        ' counted. For example, StartDate 1 April gives OpeningstkLastDate 31 March, and every
        ' query below covers OldDate through 31 March.
        OpeningstkLastDate.Value = StartDate.Value.AddDays(-1)

        ' Calling Open on a connection that is already open throws an InvalidOperationException,
        ' so any connection left open is closed first. The same guard comes before each later
        ' query.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        ' CreateCommand returns a new command with an empty Parameters collection, so the @Branch
        ' added in an earlier block is not carried over. That is why each block adds it again.
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' @Branch is added whether or not AllCheck is ticked. The all-branches SQL text simply
        ' does not use it.
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        ' With AllCheck unticked, only rows whose MBranch matches the branch chosen in BranchCombo
        ' are summed. With it ticked, every branch is summed together.
        If AllCheck.Checked = False Then
            ' The dates are written as yyyyMMdd literals, which SQL Server reads the same way
            ' under any language or date-format setting. BETWEEN includes both end dates. Sales
            ' are limited to rows whose MProcessStatus is 'Non Imported'.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        ' This runs the SELECT once and throws its result away. The sum that is actually used
        ' comes from ExecuteReader on the next lines, which runs the query again.
        cmd.ExecuteNonQuery()
        Dim RecYear As String
        Dim dr As SqlDataReader
        'fetching stock value
        dr = cmd.ExecuteReader
        ' SUM with no matching rows still returns one row, holding NULL. DBNull.ToString gives an
        ' empty string, and Val of that is 0, so a type with no transactions shows 0 rather than
        ' failing.
        If dr.Read Then
            RecYear = dr.Item(0).ToString
        End If
        con.Close()

        ' Val reads the leading number using a period as the decimal point, whatever the machine's
        ' culture. For example, "1250.5" becomes 1250.5. The resulting Double is then turned back
        ' into text for the box.
        SalesAmtTxt.Text = Val(RecYear)
        '-----------------Sales Return------------------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' Sales Return has no MProcessStatus filter, so it counts both imported and
            ' non-imported rows, unlike Sales above.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales Return' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear3 As String
        Dim dr3 As SqlDataReader
        'fetching stock value
        dr3 = cmd.ExecuteReader
        If dr3.Read Then
            RecYear3 = dr3.Item(0).ToString
        End If
        con.Close()

        SalesRtnTxt.Text = Val(RecYear3)
        ''-----------------Purchase------------------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' Purchases are summed without an MProcessStatus filter. The total goes into
            ' PurchaseTot, one of the inbound figures.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear2 As String
        Dim dr2 As SqlDataReader
        'fetching stock value
        dr2 = cmd.ExecuteReader
        If dr2.Read Then
            RecYear2 = dr2.Item(0).ToString
        End If
        con.Close()
        PurchaseTot.Text = Val(RecYear2)

        'Openingstk
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' Earlier 'Opening Stock' vouchers dated inside the range are treated as stock coming
            ' in, the same as purchases.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear1 As String
        Dim dr1 As SqlDataReader
        'fetching stock value
        dr1 = cmd.ExecuteReader
        If dr1.Read Then
            RecYear1 = dr1.Item(0).ToString
        End If
        con.Close()
        OpeningStkTxt.Text = Val(RecYear1)

        'Stock Adjustment In

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' The 'Stock Adjustment IN' total is another inbound figure, shown in StockInTxt.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment IN' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear12 As String
        Dim dr12 As SqlDataReader
        'fetching stock value
        dr12 = cmd.ExecuteReader
        If dr12.Read Then
            RecYear12 = dr12.Item(0).ToString
        End If
        con.Close()
        StockInTxt.Text = Val(RecYear12)

        'Purchase Rtn

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' 'Purchase Return' is counted as stock going out, because goods returned to a
            ' supplier leave stock.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase Return' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear14 As String
        Dim dr14 As SqlDataReader
        'fetching stock value
        dr14 = cmd.ExecuteReader
        If dr14.Read Then
            RecYear14 = dr14.Item(0).ToString
        End If
        con.Close()
        PurchasertnTxt.Text = Val(RecYear14)

        'Stock Adj Out

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' The 'Stock Adjustment OUT' total is an outbound figure, shown in StockOutTxt.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment OUT' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear13 As String
        Dim dr13 As SqlDataReader
        'fetching stock value
        dr13 = cmd.ExecuteReader
        If dr13.Read Then
            RecYear13 = dr13.Item(0).ToString
        End If
        con.Close()
        StockOutTxt.Text = Val(RecYear13)
        'Receipt Note
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' Like Sales, Receipt Notes are limited to 'Non Imported' rows. They are added on the
            ' inbound side.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear15 As String
        Dim dr15 As SqlDataReader
        'fetching stock value
        dr15 = cmd.ExecuteReader
        If dr15.Read Then
            RecYear15 = dr15.Item(0).ToString
        End If
        con.Close()
        ReceiptNotes.Text = Val(RecYear15)
        'JOb
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' The 'Job Card' total, limited to 'Non Imported' rows, is counted as outbound.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear16 As String
        Dim dr16 As SqlDataReader
        'fetching stock value
        dr16 = cmd.ExecuteReader
        If dr16.Read Then
            RecYear16 = dr16.Item(0).ToString
        End If
        con.Close()
        JobCardsTxt.Text = Val(RecYear16)
        'Delivery
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        If AllCheck.Checked = False Then
            ' The 'Delivery Note' total, limited to 'Non Imported' rows, is counted as outbound.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"
        End If
        cmd.ExecuteNonQuery()
        Dim RecYear17 As String
        Dim dr17 As SqlDataReader
        'fetching stock value
        dr17 = cmd.ExecuteReader
        If dr17.Read Then
            RecYear17 = dr17.Item(0).ToString
        End If
        con.Close()
        DeliveryNoteTxt.Text = Val(RecYear17)

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)

        ' Transfer-in ignores AllCheck and always uses the branch in BranchCombo. It matches on
        ' MDestinationBranch and MTransactionBranch rather than MBranch. A transfer whose source
        ' and destination are the same branch fails the <> test, so it is left out.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"

        cmd.ExecuteNonQuery()
        Dim RecYear18 As String
        Dim dr18 As SqlDataReader
        'fetching stock value
        dr18 = cmd.ExecuteReader
        If dr18.Read Then
            RecYear18 = dr18.Item(0).ToString
        End If
        con.Close()
        StockTransferInTxt.Text = Val(RecYear18)

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)

        ' This is the mirror of transfer-in. It counts transfers that leave the selected branch
        ' for a different branch, again regardless of AllCheck.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("yyyyMMdd") & "' And '" & OpeningstkLastDate.Value.ToString("yyyyMMdd") & "'"

        cmd.ExecuteNonQuery()
        Dim RecYear19 As String
        Dim dr19 As SqlDataReader
        'fetching stock value
        dr19 = cmd.ExecuteReader
        If dr19.Read Then
            RecYear19 = dr19.Item(0).ToString
        End If
        con.Close()
        StoTranOutTxt.Text = Val(RecYear19)

        ' Adds the six inbound figures. For example, purchases 8000, sales returns 300, opening
        ' stock 1500, adjustments in 100, receipt notes 100 and transfers in 0 give 10000.
        TotStkinVal.Text = Val(PurchaseTot.Text) + Val(SalesRtnTxt.Text) + Val(OpeningStkTxt.Text) + Val(StockInTxt.Text) + Val(ReceiptNotes.Text) + Val(StockTransferInTxt.Text)
        ' Adds the six outbound figures. For example, sales 5000, purchase returns 200,
        ' adjustments out 100, job cards 400, delivery notes 500 and transfers out 300 give 6500.
        TotStockoutVal.Text = Val(SalesAmtTxt.Text) + Val(PurchasertnTxt.Text) + Val(StockOutTxt.Text) + Val(JobCardsTxt.Text) + Val(DeliveryNoteTxt.Text) + Val(StoTranOutTxt.Text)
        ' Net stock value is the inbound total minus the outbound total; with the figures above,
        ' 10000 − 6500 = 3500. The result is negative if more went out than came in.
        StkValTot.Text = Val(TotStkinVal.Text) - Val(TotStockoutVal.Text)
        ' The net figure is copied into OpeningStk, the box that holds the opening value for the
        ' period starting at StartDate.
        OpeningStk.Text = StkValTot.Text
        ' The closing-stock calculation is called directly with the same sender and event
        ' arguments, once OpeningStk and every other figure has been set.
        ClosingStkBtn_Click(sender, e)

    End Sub
End Class
