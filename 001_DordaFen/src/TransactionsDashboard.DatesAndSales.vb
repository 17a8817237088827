' Shows sales totals and counts for one branch over a chosen date range. Loading the form opens
' the shared connection and runs the today button. Each range button (today, last 7, 30 or 365
' days) sets the two date pickers from todaypic, then goes through Button10 to
' TransactionCalc_Click. That handler checks the signed-in user's 'Today Sales' permission in
' MdiMainFrm's permission grid. It then runs five SUM queries on con and four COUNT queries on
' cndcon, opening and closing the connection for each, and writes the results into text boxes. It
' ends by calling SrtnBtn_Click whichever branch was taken.
Imports System.Data.SqlClient

Partial Public Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    Private Sub TransactionsDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the menu form's background colour so the dashboard matches it.
        Me.BackColor = MenueFrm.BackColor

        ' The sum queries in TransactionCalc_Click reopen con without setting its string again, so
        ' they use the string assigned here from Form1's connection box.
        con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' Closing first avoids the exception SqlConnection.Open throws on a connection that is
        ' already open.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()

        ' Starts on the today range, so the form opens showing the current day's figures, reached
        ' through Button10 and TransactionCalc_Click.
        Button2_Click(sender, e)

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Every range button recalculates through this handler.
        TransactionCalc_Click(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Start and end both take todaypic's date, and BETWEEN includes both ends, so this selects
        ' that one day.
        StartDate.Value = todaypic.Value
        EndDate.Value = todaypic.Value

        Button10_Click(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        StartDate.Value = todaypic.Value
        EndDate.Value = todaypic.Value

        ' Only the start moves back. With dates compared without their time, the range covers
        ' eight calendar days: the seven before todaypic plus todaypic itself.
        StartDate.Value = StartDate.Value.AddDays(-7)

        Button10_Click(sender, e)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        StartDate.Value = todaypic.Value
        EndDate.Value = todaypic.Value

        ' Same pattern: thirty days back plus todaypic gives 31 calendar days.
        StartDate.Value = StartDate.Value.AddDays(-30)

        Button10_Click(sender, e)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        StartDate.Value = todaypic.Value
        EndDate.Value = todaypic.Value

        ' Same pattern: 365 days back plus todaypic gives 366 calendar days.
        StartDate.Value = StartDate.Value.AddDays(-365)

        Button10_Click(sender, e)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub TransactionCalc_Click(sender As Object, e As EventArgs) Handles TransactionCalc.Click

        ' Doubling single quotes keeps the name a valid filter literal, so a user name O'Neil is
        ' written as O''Neil inside the quotes.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text.Replace("'", "''") & "'and PVoucher ='Today Sales'"
        ' The third cell of the matched permission row decides visibility. If no row matches the
        ' filter, CurrentRow is Nothing and the figures are calculated as if not blocked.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            ' Only these two boxes are overwritten; the other boxes keep whatever an earlier run
            ' put in them.
            DashSales.Text = "Hidden"
            SalesCount.Text = "Hidden"
        Else

        ' This sets cndcon's string, but this block and the next four open con, which keeps the
        ' string set in the Load handler.
        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        Dim name99 As String
        ' The dates go in as date values without their time of day, so the server's date format
        ' setting does not affect them.
        name99 = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and " & _
          "MSVoucherType = 'Sales' and MSDate between @StartDate And @EndDate"
        cmd.CommandText = name99
        ' Fills the @Branch, @StartDate and @EndDate placeholders used in the text; it has to run
        ' after CommandText is set on this new command.
        AddDashboardParameters(cmd)
        ' The query runs here and again through ExecuteReader below; only the reader's result is
        ' used.
        cmd.ExecuteNonQuery()
        Dim rdr3 As SqlDataReader
        rdr3 = cmd.ExecuteReader()
        Dim SumValue As String
        ' SUM over no matching rows still returns one row, holding NULL, so Read succeeds and
        ' SumValue becomes an empty string.
        If rdr3.Read Then

            ' Invariant culture keeps a period as the decimal mark, which Val needs; a sum of
            ' 1234.5 becomes "1234.5", never "1234,5".
            SumValue = Convert.ToString(rdr3(0), Globalization.CultureInfo.InvariantCulture)

        End If
        ' Closing the connection also ends the open reader, so the next block can reopen con.
        con.Close()
        ' Val turns the empty string from a NULL sum into 0 and reads "1234.5" as 1234.5. The
        ' Double is stored as text and parsed back by CDbl below.
        DashSales.Text = Val(SumValue)
        ' The format comes from the company decimal-places box. For example, with "N2", 1234.5
        ' becomes "1,234.50", and removing the group separators leaves "1234.50".
        Dim NetDashSales As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        DashSales.Text = String.Format(NetDashSales, CDbl(DashSales.Text))
        DashSales.Text = DashSales.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)


        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        Dim name2 As String
        ' Same total as above, limited to cash payments; the result goes to SalesImportedAmt.
        name2 = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and " & _
          "MSVoucherType = 'Sales' and MSModeOfPayment = 'Cash' and MSDate between @StartDate And @EndDate"
        cmd.CommandText = name2
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim rdr99 As SqlDataReader
        rdr99 = cmd.ExecuteReader()
        Dim SumValue4 As String
        If rdr99.Read Then

            ' A NULL sum gives an empty string here, which Val below turns into 0.
            SumValue4 = (rdr99(0).ToString())

        End If
        con.Close()
        SalesImportedAmt.Text = Val(SumValue4)

        Dim NetSale As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        SalesImportedAmt.Text = String.Format(NetSale, CDbl(SalesImportedAmt.Text))
        ' This removes literal commas, where the total above removes the current culture's group
        ' separator.
        SalesImportedAmt.Text = SalesImportedAmt.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        Dim name999 As String
        ' Bank payments only; the formatting steps match the cash block.
        name999 = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and " & _
          "MSVoucherType = 'Sales' and MSModeOfPayment = 'Bank' and MSDate between @StartDate And @EndDate"
        cmd.CommandText = name999
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim rdr9 As SqlDataReader
        rdr9 = cmd.ExecuteReader()
        Dim SumValu8 As String
        If rdr9.Read Then

            SumValu8 = (rdr9(0).ToString())

        End If
        con.Close()
        SalesBankValue.Text = Val(SumValu8)

        Dim NetSalee As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        SalesBankValue.Text = String.Format(NetSalee, CDbl(SalesBankValue.Text))
        SalesBankValue.Text = SalesBankValue.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        Dim name09 As String
        ' Credit payments only, written to CreditSalesValTxt.
        name09 = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and " & _
          "MSVoucherType = 'Sales' and MSModeOfPayment = 'Credit' and MSDate between @StartDate And @EndDate"
        cmd.CommandText = name09
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim rdr09 As SqlDataReader
        rdr09 = cmd.ExecuteReader()
        Dim SumValu09 As String
        If rdr09.Read Then

            SumValu09 = (rdr09(0).ToString())


        End If
        con.Close()
        CreditSalesValTxt.Text = Val(SumValu09)

        Dim NetSales0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        CreditSalesValTxt.Text = String.Format(NetSales0, CDbl(CreditSalesValTxt.Text))
        CreditSalesValTxt.Text = CreditSalesValTxt.Text.Replace(",", String.Empty)

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        Dim name09s As String
        ' Mixed payments only, written to MixedSalesValTxt. The cash, bank, credit and mixed
        ' totals each count only rows with that exact MSModeOfPayment text.
        name09s = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and " & _
          "MSVoucherType = 'Sales' and MSModeOfPayment = 'Mixed' and MSDate between @StartDate And @EndDate"
        cmd.CommandText = name09s
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim rdr09s As SqlDataReader
        rdr09s = cmd.ExecuteReader()
        Dim SumValu09s As String
        If rdr09s.Read Then

            SumValu09s = (rdr09s(0).ToString())


        End If
        con.Close()
        MixedSalesValTxt.Text = Val(SumValu09s)

        Dim NetSales9 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        MixedSalesValTxt.Text = String.Format(NetSales9, CDbl(MixedSalesValTxt.Text))
        MixedSalesValTxt.Text = MixedSalesValTxt.Text.Replace(",", String.Empty)

        ' The four count queries use cndcon and cndcmd, with the connection string assigned just
        ' above.
        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' COUNT returns a single row holding 0 rather than NULL when nothing matches, so the text
        ' is a whole number and needs no Val or format step.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE " & _
            "MSBranch = @Branch and MSVoucherType = 'Sales' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim SVender As SqlDataReader
        SVender = cndcmd.ExecuteReader
        Dim Ref As Object
        If SVender.Read Then
            Ref = SVender(0).ToString
            SalesCount.Text = Ref
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Counts only the sales rows whose MSProcessStatus is exactly 'Imported'.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE " & _
            "MSBranch = @Branch and MSVoucherType = 'Sales' and MSProcessStatus = 'Imported' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim SVender2 As SqlDataReader
        SVender2 = cndcmd.ExecuteReader
        Dim Ref2 As Object
        If SVender2.Read Then
            Ref2 = SVender2(0).ToString
            SalesImportedNos.Text = Ref2
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Counts the 'Non Imported' sales rows.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE " & _
            "MSBranch = @Branch and MSVoucherType = 'Sales' and MSProcessStatus = 'Non Imported' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim SVender4 As SqlDataReader
        SVender4 = cndcmd.ExecuteReader
        Dim Ref4 As Object
        If SVender4.Read Then
            Ref4 = SVender4(0).ToString
            salesnonimpcount.Text = Ref4
        End If
        cndcon.Close()

        cndcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Counts the 'Partially Imported' rows. A row with any other status falls in none of these
        ' three counts, so they need not add up to SalesCount.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE " & _
            "MSBranch = @Branch and MSVoucherType = 'Sales' and MSProcessStatus = 'Partially Imported' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim SVender7 As SqlDataReader
        SVender7 = cndcmd.ExecuteReader
        Dim Ref7 As Object
        If SVender7.Read Then
            Ref7 = SVender7(0).ToString
            salespartiallyimpcount.Text = Ref7
        End If
        cndcon.Close()

        End If

        ' Runs after both the blocked and the calculated path.
        Call SrtnBtn_Click(sender, e)

    End Sub

End Class
