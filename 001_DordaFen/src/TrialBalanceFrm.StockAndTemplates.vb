' Computes a branch's stock value from summed transaction costs, and manages the report template
' files used by this form. The opening-stock handler totals MTotalCost for each voucher type from
' OldDate through OpeningstkLastDate. It stores inward minus outward in OpeningStk, then calls the
' closing-stock handler. That handler repeats the same sums up to EndDate, stores the result in
' ClosingStk, and calls TBBtn_Click, PLBtn_Click or Bsheet_Click according to the checked radio
' button. All queries share the form's con and cmd fields and one set of summary text boxes, so
' the closing pass overwrites the figures the opening pass left there. The template menu handlers
' rename .rdlc files beside the executable to .rdl for editing and back again.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class TrialBalanceFrm
    Inherits Form

    ''' <summary>
    ''' Computes the opening stock value for BranchCombo's branch as of OpeningstkLastDate. Each
    ''' block sums MTotalCost for one voucher type from OldDate through OpeningstkLastDate and
    ''' writes it to its own text box; the end of the method nets inward against outward totals.
    ''' Because every sum starts at OldDate, the figure is cumulative rather than for a single
    ''' period.
    ''' </summary>
    Private Sub OpeningStockBtn_Click(sender As Object, e As EventArgs) Handles OpeningStockBtn.Click
        ' Holds the text of each SUM in turn; every block reassigns it from its reader before the
        ' value is used.
        Dim SalesAmtVal As String
        'SALES
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        ' cmd is also a shared field and is replaced with a fresh command, so each query carries
        ' only its own @Branch parameter.
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The branch is passed as a parameter, but the two dates are written into the SQL as
        ' MM/dd/yyyy text, and BETWEEN includes both end dates. Only Sales rows marked 'Non
        ' Imported' count here; the return, purchase, opening, adjustment and transfer sums ignore
        ' MProcessStatus.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR As SqlDataReader = cmd.ExecuteReader
        If DR.Read Then
            ' SUM with no GROUP BY always returns one row, so Read succeeds. With no matching rows
            ' the value is DBNull, whose text is empty, and it counts as 0 below.
            SalesAmtVal = DR.Item(0).ToString
        End If
        ' Closing the connection also ends the reader, which must happen before the next command
        ' can run on this connection.
        con.Close()
        ' The If takes Double from its branches, so 0 or the parsed sum is written back as text in
        ' the current culture's number format; the totals at the end parse these boxes again.
        SalesAmtTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))
        'SALES Return
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Sales returns count without the 'Non Imported' filter and are added to the inward total
        ' below.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR1 As SqlDataReader = cmd.ExecuteReader
        If DR1.Read Then
            SalesAmtVal = DR1.Item(0).ToString
        End If
        con.Close()
        SalesRtnTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Purchase
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Purchases count regardless of status and feed the inward total.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR2 As SqlDataReader = cmd.ExecuteReader
        If DR2.Read Then
            SalesAmtVal = DR2.Item(0).ToString
        End If
        con.Close()
        PurchaseTot.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'OpeningStk
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Opening Stock vouchers in the range are treated as one more inward movement, so a value
        ' entered as an opening voucher adds directly to the computed figure.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR3 As SqlDataReader = cmd.ExecuteReader
        If DR3.Read Then
            SalesAmtVal = DR3.Item(0).ToString
        End If
        con.Close()
        OpeningStkTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Stock In
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Stock adjustments in count as inward; the matching adjustments out further down count as
        ' outward.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR4 As SqlDataReader = cmd.ExecuteReader
        If DR4.Read Then
            SalesAmtVal = DR4.Item(0).ToString
        End If
        con.Close()
        StockInTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Purchase Return 
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Purchase returns reduce stock and are added to the outward total.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR5 As SqlDataReader = cmd.ExecuteReader
        If DR5.Read Then
            SalesAmtVal = DR5.Item(0).ToString
        End If
        con.Close()
        PurchasertnTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Stock Out
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR6 As SqlDataReader = cmd.ExecuteReader
        If DR6.Read Then
            SalesAmtVal = DR6.Item(0).ToString
        End If
        con.Close()
        StockOutTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Receipt Note
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Receipt notes, job cards and delivery notes, like sales, count only when their status is
        ' 'Non Imported'. Receipt notes go to the inward total; job cards and delivery notes go to
        ' the outward one.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR7 As SqlDataReader = cmd.ExecuteReader
        If DR7.Read Then
            SalesAmtVal = DR7.Item(0).ToString
        End If
        con.Close()
        ReceiptNotes.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'JobCards
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR13 As SqlDataReader = cmd.ExecuteReader
        If DR13.Read Then
            SalesAmtVal = DR13.Item(0).ToString
        End If
        con.Close()
        JobCardsTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Delivery Note
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR8 As SqlDataReader = cmd.ExecuteReader
        If DR8.Read Then
            SalesAmtVal = DR8.Item(0).ToString
        End If
        con.Close()
        DeliveryNoteTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'stock transfer In
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Transfers in are rows whose destination is this branch and whose source branch differs,
        ' so a transfer recorded from a branch to itself is excluded. @Branch appears twice in the
        ' text but is bound once.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR10 As SqlDataReader = cmd.ExecuteReader
        If DR10.Read Then
            SalesAmtVal = DR10.Item(0).ToString
        End If
        con.Close()
        StockTransferInTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'stock transfer Out
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Mirrors the transfer-in query: the source is this branch and the destination another, so
        ' each cross-branch transfer counts out at one branch and in at the other.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & OpeningstkLastDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR11 As SqlDataReader = cmd.ExecuteReader
        If DR11.Read Then
            SalesAmtVal = DR11.Item(0).ToString
        End If
        con.Close()
        StoTranOutTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))
        ' Inward movements raise stock value. For example, purchases 1000, sales returns 50,
        ' opening stock 200, stock in 0, receipt notes 0 and transfers in 100 give 1350. The boxes
        ' are read back with CDbl, in the same number format they were written in.
        TotStkinVal.Text = CDbl(PurchaseTot.Text) + CDbl(SalesRtnTxt.Text) + CDbl(OpeningStkTxt.Text) + CDbl(StockInTxt.Text) + CDbl(ReceiptNotes.Text) + CDbl(StockTransferInTxt.Text)
        ' Outward movements lower stock value. For example, sales 600, purchase returns 20, stock
        ' out 10, job cards 30, delivery notes 40 and transfers out 50 give 750.
        TotStockoutVal.Text = CDbl(SalesAmtTxt.Text) + CDbl(PurchasertnTxt.Text) + CDbl(StockOutTxt.Text) + CDbl(JobCardsTxt.Text) + CDbl(DeliveryNoteTxt.Text) + CDbl(StoTranOutTxt.Text)
        ' With the example totals of 1350 and 750, the stock value is 600; a negative result is
        ' kept as it is.
        StkValTot.Text = CDbl(TotStkinVal.Text) - CDbl(TotStockoutVal.Text)
        ' OpeningStk is written only here. The closing pass below reuses the other boxes but never
        ' writes OpeningStk, so this figure survives it.
        OpeningStk.Text = StkValTot.Text
        ' Must come after OpeningStk is set, because the closing handler overwrites every detail
        ' and total box with figures up to EndDate and then runs the chosen report handler. The
        ' original sender and event args are passed straight through.
        Call ClosingStkBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Performs the same computation as the opening pass, but with EndDate as the upper bound, and
    ''' stores the net in ClosingStk. When run alone from its button, OpeningStk keeps whatever it
    ''' held before.
    ''' </summary>
    Private Sub ClosingStkBtn_Click(sender As Object, e As EventArgs) Handles ClosingStkBtn.Click
        Dim SalesAmtVal As String
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Identical to the opening-pass query except that the range ends at EndDate. OldDate stays
        ' the lower bound, so when EndDate is later, closing minus opening equals the movements
        ' after OpeningstkLastDate through EndDate.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR As SqlDataReader = cmd.ExecuteReader
        If DR.Read Then
            SalesAmtVal = DR.Item(0).ToString
        End If
        con.Close()
        SalesAmtTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))
        'SALES Return
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR1 As SqlDataReader = cmd.ExecuteReader
        If DR1.Read Then
            SalesAmtVal = DR1.Item(0).ToString
        End If
        con.Close()
        SalesRtnTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Purchase
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR2 As SqlDataReader = cmd.ExecuteReader
        If DR2.Read Then
            SalesAmtVal = DR2.Item(0).ToString
        End If
        con.Close()
        PurchaseTot.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'OpeningStk
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR3 As SqlDataReader = cmd.ExecuteReader
        If DR3.Read Then
            SalesAmtVal = DR3.Item(0).ToString
        End If
        con.Close()
        OpeningStkTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Stock In
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR4 As SqlDataReader = cmd.ExecuteReader
        If DR4.Read Then
            SalesAmtVal = DR4.Item(0).ToString
        End If
        con.Close()
        StockInTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Purchase Return 
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR5 As SqlDataReader = cmd.ExecuteReader
        If DR5.Read Then
            SalesAmtVal = DR5.Item(0).ToString
        End If
        con.Close()
        PurchasertnTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Stock Out
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR6 As SqlDataReader = cmd.ExecuteReader
        If DR6.Read Then
            SalesAmtVal = DR6.Item(0).ToString
        End If
        con.Close()
        StockOutTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Receipt Note
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR7 As SqlDataReader = cmd.ExecuteReader
        If DR7.Read Then
            SalesAmtVal = DR7.Item(0).ToString
        End If
        con.Close()
        ReceiptNotes.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'JobCards
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR8 As SqlDataReader = cmd.ExecuteReader
        If DR8.Read Then
            SalesAmtVal = DR8.Item(0).ToString
        End If
        con.Close()
        JobCardsTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'Delivery Note
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR9 As SqlDataReader = cmd.ExecuteReader
        If DR9.Read Then
            SalesAmtVal = DR9.Item(0).ToString
        End If
        con.Close()
        DeliveryNoteTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'stock transfer In
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR10 As SqlDataReader = cmd.ExecuteReader
        If DR10.Read Then
            SalesAmtVal = DR10.Item(0).ToString
        End If
        con.Close()
        StockTransferInTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))

        'stock transfer Out
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & OldDate.Value.ToString("MM/dd/yyyy") & "' And '" & EndDate.Value.ToString("MM/dd/yyyy") & "'"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.ExecuteNonQuery()
        Dim DR11 As SqlDataReader = cmd.ExecuteReader
        If DR11.Read Then
            SalesAmtVal = DR11.Item(0).ToString
        End If
        con.Close()
        StoTranOutTxt.Text = If(SalesAmtVal = "", 0, CDbl(SalesAmtVal))
        ' Uses the same netting as the opening pass, so the closing figure is inward minus outward
        ' from OldDate through EndDate.
        TotStkinVal.Text = CDbl(PurchaseTot.Text) + CDbl(SalesRtnTxt.Text) + CDbl(OpeningStkTxt.Text) + CDbl(StockInTxt.Text) + CDbl(ReceiptNotes.Text) + CDbl(StockTransferInTxt.Text)
        TotStockoutVal.Text = CDbl(SalesAmtTxt.Text) + CDbl(PurchasertnTxt.Text) + CDbl(StockOutTxt.Text) + CDbl(JobCardsTxt.Text) + CDbl(DeliveryNoteTxt.Text) + CDbl(StoTranOutTxt.Text)
        StkValTot.Text = CDbl(TotStkinVal.Text) - CDbl(TotStockoutVal.Text)
        ' After this, the detail boxes show figures up to EndDate, not the opening-stock ones.
        ClosingStk.Text = StkValTot.Text
        ' Each radio button is tested separately, so the handlers for whichever are checked run in
        ' the order TBBtn_Click, PLBtn_Click, Bsheet_Click. They run only after ClosingStk has
        ' been filled.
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

    ''' <summary>
    ''' Shows the import form as a child of MdiMainFrm, sets its linkhead box to "AccReport", then
    ''' closes this form. The label is set after Show, so the import form's Load code runs before
    ''' the text is there.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "AccReport"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lets the user edit the selected template. The .rdlc is copied to a .rdl of the same name,
    ''' the .rdlc is deleted, and the .rdl is opened with the program Windows associates with that
    ''' extension. After the message is dismissed, the .rdl is copied back to .rdlc and removed.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        ' An empty selection stops here with a prompt, and no file is touched.
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim applicationPath As String
            Dim fileToeditPath As String
            Dim filetoeditPath2 As String
            applicationPath = My.Application.Info.DirectoryPath
            ' Templates live in Templates\Reports\AccountsReport under the executable's folder,
            ' named after the combo box text plus the extension.
            fileToeditPath = applicationPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"
            filetoeditPath2 = applicationPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdl"

            ' AllDialogs shows the shell's progress and overwrite prompts; with DoNothing, a
            ' cancel by the user returns quietly instead of raising an exception.
            FileIO.FileSystem.CopyFile(
          fileToeditPath, filetoeditPath2,
          FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim sPath As [String] = fileToeditPath
            ' No error handler is active yet, so a failure in the copy, this delete or the launch
            ' raises to the caller.
            System.IO.File.Delete(sPath)
            ' Process.Start on a file path opens the file with its associated program and returns
            ' without waiting for that program to close.
            System.Diagnostics.Process.Start(filetoeditPath2)
            ' The message is shown modally, so the copy back below does not start until the user
            ' dismisses it.
            MsgBox("After finish editing, " & "    1) Select one of another template and click to show. " & "     2) Select new designed template and click to show. ")


            'Check File Exist

            If TemplateCmb.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                ' From here on, any runtime error jumps to err at the end, skipping the remaining
                ' copy or delete and leaving both files as they are at that moment.
                On Error GoTo err
                Dim applicationPath4 As String
                Dim fileToeditPath41 As String
                Dim filetoeditPath42 As String
                applicationPath4 = My.Application.Info.DirectoryPath
                fileToeditPath41 = applicationPath4 + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdl"
                filetoeditPath42 = applicationPath4 + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"
                ' Copies the edited .rdl back to the .rdlc name, then deletes the .rdl so only the
                ' .rdlc remains.
                FileIO.FileSystem.CopyFile(
             fileToeditPath41, filetoeditPath42,
             FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                Dim sPath4 As [String] = fileToeditPath41
                System.IO.File.Delete(sPath4)
' The label is the last statement, so an error ends the method without any message.
err:
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes a dialog title and the selected template name to TemplateCopyFrm and shows it
    ''' modally. This form closes only after that dialog returns, whatever the user did there.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Accounts Report Templates"
        TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
        TemplateCopyFrm.ShowDialog()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected template's .rdlc file and closes this form. File.Delete raises no error
    ''' for a file that is not there, so the success message appears in that case too; other errors,
    ''' such as a locked file, jump to err and skip both the message and the close.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo err
            Dim applicationPath As String
            Dim fileToeditPath As String
            applicationPath = My.Application.Info.DirectoryPath
            fileToeditPath = applicationPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"

            Dim sPath As [String] = fileToeditPath
            System.IO.File.Delete(sPath)
            MsgBox("Successfully Deleted.")
            Me.Close()
err:
        End If
    End Sub

    ''' <summary>
    ''' Completes a redesign that was left halfway: if a .rdl copy of the selected template exists,
    ''' it is copied over the .rdlc and then deleted. If there is no .rdl, the copy raises an error
    ''' that jumps to err, so nothing changes and no message appears.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo err
            Dim applicationPath As String
            Dim fileToeditPath As String
            Dim filetoeditPath2 As String
            applicationPath = My.Application.Info.DirectoryPath
            fileToeditPath = applicationPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdl"
            filetoeditPath2 = applicationPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"
            FileIO.FileSystem.CopyFile(
               fileToeditPath, filetoeditPath2,
               FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim sPath As [String] = fileToeditPath
            System.IO.File.Delete(sPath)
err:
        End If
    End Sub

End Class
