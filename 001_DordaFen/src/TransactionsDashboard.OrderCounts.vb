' Builds a branch dashboard of voucher totals and counts from TransactionSingleTBL for the date
' range picked in StartDate and EndDate. Each handler runs aggregate queries filtered by the
' branch shown in MdiMainFrm.branchlbl and by one voucher type. It writes each result as text into
' a control on the form, and formats money sums with the pattern held in
' MdiMainFrm.ComDesimalPlsTextBox. The handlers call each other in a chain: sales orders, then job
' cards, then stock adjustments, then production. A click on any of them refreshes its own section
' and every section after it. The shared fields con, cmd, cndcon and cndcmd are reused and
' reopened for each query.
Imports System.Data.SqlClient

Partial Public Class TransactionsDashboard
    Inherits Form

    ''' <summary>
    ''' Fills the sales order section with the sum of MSNetTotal in sototal, then counts of sales
    ''' orders by MSProcessStatus in soimp, sononimp and sopartimp. A row whose status is none of
    ''' the three strings still adds to the total but to no count, so the three counts need not add
    ''' up to the number of vouchers behind the sum.
    ''' </summary>
    Private Sub sobtn_Click(sender As Object, e As EventArgs) Handles sobtn.Click

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        ' CreateCommand gives a new command with an empty parameter collection, so the same
        ' @Branch, @StartDate and @EndDate names can be added again in each block without clashing
        ' with the previous query's parameters.
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Order' and MSDate between @StartDate And @EndDate"
        ' The branch filter is whatever text the main window's branch label shows at the moment of
        ' the click, and every query in these handlers reads that same label.
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        ' The dates go in as date values without their time of day, so the server's date format
        ' setting does not affect them. BETWEEN includes both end dates.
        cmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim dr1 As SqlDataReader = cmd.ExecuteReader()
        Dim str1 As String
        ' A SUM query returns one row even when no voucher matches; the value in that row is then
        ' NULL, and calling ToString on a database NULL gives an empty string.
        If dr1.Read Then
            str1 = dr1.Item(0).ToString
        End If
        con.Close()
        ' Val reads the leading number of the text and gives 0 for an empty string, so a range
        ' with no sales orders shows 0 instead of failing. The Double is turned back into text
        ' here and then parsed again by CDbl below.
        sototal.Text = Val(str1)
        ' The composite format wraps the user's format text. For example, a setting of N2 gives
        ' "{0:N2}", which turns a sum of 1234.5 into "1,234.50" in a culture that groups digits
        ' with commas.
        Dim myStrNewSo1 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        sototal.Text = String.Format(myStrNewSo1, CDbl(sototal.Text))
        ' Removing the grouping commas turns "1,234.50" into "1234.50", leaving only digits and
        ' the decimal mark in the box.
        sototal.Text = sototal.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' COUNT always yields one row, so Read succeeds and the label receives the count as text,
        ' or "0" when nothing matches. The status strings must match the stored values exactly,
        ' spaces included.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Order' and MSProcessStatus = 'Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr1a As SqlDataReader = cndcmd.ExecuteReader()
        Dim co1a
        Dim skp1a As String
        If dr1a.Read Then
            co1a = dr1a.Item(0).ToString
            soimp.Text = co1a
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Order' and MSProcessStatus = 'Non Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr1b As SqlDataReader = cndcmd.ExecuteReader()
        Dim co1b
        Dim skp1b As String
        If dr1b.Read Then
            co1b = dr1b.Item(0).ToString
            sononimp.Text = co1b
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Order' and MSProcessStatus = 'Partially Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr1c As SqlDataReader = cndcmd.ExecuteReader()
        Dim co1c
        Dim skp1c As String
        If dr1c.Read Then
            co1c = dr1c.Item(0).ToString
            sopartimp.Text = co1c
        End If
        cndcon.Close()

        ' Passing sender and e along makes a sales order click also refresh job cards, stock
        ' adjustments and production, in that order.
        jobcardbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the sales order handler for vouchers of type Job Card: it puts
    ''' the net total in jctotal, then the Imported, Non Imported and Partially Imported counts in
    ''' jcimp, jcnoimp and jcpat.
    ''' </summary>
    Private Sub jobcardbtn_Click(sender As Object, e As EventArgs) Handles jobcardbtn.Click

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Job Card' and MSDate between @StartDate And @EndDate"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim dr1 As SqlDataReader = cmd.ExecuteReader()
        Dim str1 As String
        If dr1.Read Then
            str1 = dr1.Item(0).ToString
        End If
        con.Close()
        jctotal.Text = Val(str1)
        Dim myStrNewJC1 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        jctotal.Text = String.Format(myStrNewJC1, CDbl(jctotal.Text))
        jctotal.Text = jctotal.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Apart from the voucher type literal and the target label, this block is the same as the
        ' matching sales order count; a change to the filter has to be repeated in every such
        ' block.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Job Card' and MSProcessStatus = 'Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr2a As SqlDataReader = cndcmd.ExecuteReader()
        Dim co2a
        Dim skp2a As String
        If dr2a.Read Then
            co2a = dr2a.Item(0).ToString
            jcimp.Text = co2a
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Job Card' and MSProcessStatus = 'Non Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr2b As SqlDataReader = cndcmd.ExecuteReader()
        Dim co2b
        Dim skp2b As String
        If dr2b.Read Then
            co2b = dr2b.Item(0).ToString
            jcnoimp.Text = co2b
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Job Card' and MSProcessStatus = 'Partially Imported' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr2c As SqlDataReader = cndcmd.ExecuteReader()
        Dim co2c
        Dim skp2c As String
        If dr2c.Read Then
            co2c = dr2c.Item(0).ToString
            jcpat.Text = co2c
        End If
        cndcon.Close()

        ' Continues the chain into the stock adjustment section, so a job card click also
        ' refreshes the stock figures and production.
        stkinbt_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stock adjustments have no process status breakdown. For each direction the handler reads a
    ''' count and then the net total: IN goes to stkinnos and stkinvalue, OUT goes to stockoutnos
    ''' and stockoutval. IN and OUT are separate voucher types, so neither figure is netted against
    ''' the other.
    ''' </summary>
    Private Sub stkinbt_Click(sender As Object, e As EventArgs) Handles stkinbt.Click

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Only the voucher type literal separates this count from the OUT count below; a type
        ' spelled any other way in the table is counted in neither.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Stock Adjustment IN' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr3a As SqlDataReader = cndcmd.ExecuteReader()
        Dim co3a
        Dim skp3a As String
        If dr3a.Read Then
            co3a = dr3a.Item(0).ToString
            stkinnos.Text = co3a
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The value query for IN runs after its count, so if it throws, stkinnos already shows the
        ' new count while stkinvalue keeps its earlier text.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Stock Adjustment IN' and MSDate between @StartDate And @EndDate"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim dr3b As SqlDataReader = cmd.ExecuteReader()
        Dim str1a As String
        If dr3b.Read Then
            str1a = dr3b.Item(0).ToString
        End If
        con.Close()

        ' Applies the same empty-to-zero step and the same decimal format as the sales order
        ' total, this time to the IN value.
        stkinvalue.Text = Val(str1a)
        Dim myStrNewSAI1 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        stkinvalue.Text = String.Format(myStrNewSAI1, CDbl(stkinvalue.Text))
        stkinvalue.Text = stkinvalue.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Stock Adjustment OUT' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr4a As SqlDataReader = cndcmd.ExecuteReader()
        Dim co4a
        Dim skp4a As String
        If dr4a.Read Then
            co4a = dr4a.Item(0).ToString
            stockoutnos.Text = co4a
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Like the IN pair, the OUT count is already shown before this sum runs. Both OUT queries
        ' share the branch and date parameters of every other block.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Stock Adjustment OUT' and MSDate between @StartDate And @EndDate"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim dr4b As SqlDataReader = cmd.ExecuteReader()
        Dim str4a As String
        If dr4b.Read Then
            str4a = dr4b.Item(0).ToString
        End If
        con.Close()
        stockoutval.Text = Val(str4a)

        Dim myStrNewSAO2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' With a format text that has no group separator, such as F2, the Replace below finds no
        ' comma to remove and leaves the text as it is.
        stockoutval.Text = String.Format(myStrNewSAO2, CDbl(stockoutval.Text))
        stockoutval.Text = stockoutval.Text.Replace(",", String.Empty)

        ' Last link in the chain; production is refreshed after both stock directions are shown.
        productionbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Ends the chain: it calls no further handler and shows only the number of Production vouchers
    ''' in the range, with no value total.
    ''' </summary>
    Private Sub productionbtn_Click(sender As Object, e As EventArgs) Handles productionbtn.Click

        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Production' and MSDate between @StartDate And @EndDate"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim dr6a As SqlDataReader = cndcmd.ExecuteReader()
        Dim co6a
        Dim skp6a As String
        If dr6a.Read Then
            co6a = dr6a.Item(0).ToString
            ' The count text goes straight into productioncount without the decimal format, the
            ' same as every other count control in these handlers.
            productioncount.Text = co6a
        End If
        cndcon.Close()

    End Sub

End Class
