' Fills the transaction dashboard with totals and counts for one branch and the date range in
' StartDate and EndDate. It reads ledger vouchers (payment, contra, journal, journal adv) and
' transaction documents (quotation, delivery note, receipt note, purchase order). Each handler
' runs a SUM query on the shared connection con through cmd, then formats the result with the
' numeric format typed in MdiMainFrm's decimal places box. It then runs one or more COUNT queries
' on the second shared connection cndcon through cndcmd. The handlers form a chain in which each
' ends by calling the next, from the payment handler on to sobtn_Click, so the payment button
' refreshes every section and a later button refreshes only its own section and those after it.
' All queries filter on MdiMainFrm's branch label and the same two dates, and the document
' sections reset cndcon's connection string from Form1's text box before counting.
Imports System.Data.SqlClient

Partial Public Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start of the refresh chain. A permission row for the current user and 'Today Payments'
    ''' decides whether the payment total and count are queried or shown as Hidden. Either way the
    ''' handler goes on to ContraBtn_Click, so a block hides only this section's two labels and
    ''' every later section is still filled.
    ''' </summary>
    Private Sub DashPaymentBTN_Click(sender As Object, e As EventArgs) Handles DashPaymentBTN.Click
        'If a user has a blocked permission Hide the function text and count to prevent the information disclosure
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text.Replace("'", "''") & "'and PVoucher ='Today Payments'"
        ' With no row left after filtering, CurrentRow is Nothing and AndAlso skips the cell read,
        ' so a user without a permission row sees the figures. Only the text Block in the third
        ' cell hides them; any other value runs the queries.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            DashPayment.Text = "Hidden"
            PaymentCount.Text = "Hidden"
        Else
            ' Closing first lets Open succeed even if an earlier step left con open, because
            ' opening an SqlConnection that is already open throws.
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            ' CreateCommand returns a new command, so the parameters added below start from an
            ' empty collection instead of adding a second @branch to the command that the previous
            ' query left in cmd.
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' The voucher type is fixed in the SQL text, while the branch and dates are sent as
            ' parameters. The same three parameters are used in every query in this chain.
            cmd.CommandText = "SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Payment' and LedSinVoucherDate between @start And @end"
            ' The branch is the text shown on the main form. AddWithValue gives the branch a
            ' string type and the dates a date type.
            cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
            ' The picker's time of day is dropped. The dates are sent as date values, so the
            ' server's date format setting does not affect them. BETWEEN
            ' includes both ends, so the range runs from the start day through the end day. A
            ' start later than the end matches nothing, which gives a zero total and a zero count.
            cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
            cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
            cmd.ExecuteNonQuery()
            ' A SUM without GROUP BY returns exactly one row, so Read succeeds. When no voucher
            ' matches, that row holds NULL instead of 0.
            Dim arslt As SqlDataReader = cmd.ExecuteReader
            Dim astr As String
            If arslt.Read Then
                ' Invariant culture writes the decimal point as a period, the only decimal
                ' separator Val recognises. This lets 1234.5 reach Val intact whatever the user's
                ' culture is.
                astr = Convert.ToString(arslt(0), Globalization.CultureInfo.InvariantCulture)
            End If
            ' The reader is not used after this point, so con can be closed before the formatting
            ' steps.
            con.Close()
            ' Val turns the text into a Double. A NULL sum comes through as DBNull, whose text Val
            ' reads as 0, so an empty range shows 0 instead of raising an error. Assigning the
            ' Double to Text turns it back into a string in the current culture.
            DashPayment.Text = Val(astr)
            ' The text box supplies a .NET numeric format specifier. With N2 in a culture that
            ' groups with commas, 1234.5 becomes "1,234.50", and after the group separator removal
            ' below it shows as "1234.50".
            Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' CDbl parses the label in the current culture, the same culture that wrote it on the
            ' line above, so the value survives the round trip before the typed format is applied
            ' to it.
            DashPayment.Text = String.Format(adbl, CDbl(DashPayment.Text))
            ' The separator is taken from the current culture, the one String.Format just used. In
            ' a culture that groups with periods, "1.234,50" becomes "1234,50".
            DashPayment.Text = DashPayment.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

            'Count the numbers of payments------------------------------------------------------------------------------------
            If cndcon.State = ConnectionState.Open Then cndcon.Close()
            ' cndcon is a separate connection from con and is only opened after con has been
            ' closed. Each count opens, reads and closes it in turn.
            cndcon.Open()
            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            ' COUNT of LedSinID counts matching rows where that column is not NULL. It uses the
            ' same branch, type and date filter as the total above, so the count and the total
            ' describe the same set of vouchers.
            cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Payment' and LedSinVoucherDate between @start And @end"
            cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
            cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
            cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
            cndcmd.ExecuteNonQuery()
            Dim arnos As SqlDataReader = cndcmd.ExecuteReader
            Dim anos As Object
            ' COUNT also returns exactly one row, so the label always receives a number here, and
            ' that number is 0 when nothing matches.
            If arnos.Read Then
                anos = arnos(0).ToString
                PaymentCount.Text = anos
            End If
            ' A connection without multiple active result sets can hold only one open reader.
            ' Closing cndcon here frees it for the next query that uses it in the chain.
            cndcon.Close()
        End If
        ' Called whether or not the user is blocked, which carries the refresh on to the contra
        ' section and, through it, down the whole chain.
        ContraBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Contra section, with no permission check: the total goes to contratotal and the count to
    ''' contranos, and then the chain moves on to JournalBtn_Click. Clicking this button refreshes
    ''' from contra onward and leaves the payment labels as they are.
    ''' </summary>
    Private Sub ContraBtn_Click(sender As Object, e As EventArgs) Handles ContraBtn.Click
        ' As in the payment section, closing first keeps Open from throwing on a connection that
        ' is already open.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Only the voucher type literal differs from the payment query. The branch and date
        ' parameters come from the same controls.
        cmd.CommandText = "SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Contra' and LedSinVoucherDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' Val yields 0 for a NULL sum, so a range with no contra vouchers shows a total of 0
        ' before formatting.
        contratotal.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        contratotal.Text = String.Format(adbl, CDbl(contratotal.Text))
        ' Commas are removed from the formatted total. With a format of N0, 12345 first shows as
        ' 12,345 and ends as 12345.
        contratotal.Text = contratotal.Text.Replace(",", String.Empty)

        'Count the numbers of contra------------------------------------------------------------------------------------
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Contra' and LedSinVoucherDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        ' Read succeeds on the single COUNT row, so contranos always receives the count here.
        If arnos.Read Then
            anos = arnos(0).ToString
            contranos.Text = anos
        End If
        cndcon.Close()
        ' Continues the refresh into the journal section.
        JournalBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Journal section: the voucher total goes to journalamt and the count to journalnos, and then
    ''' the chain goes on to the JournalAdv section.
    ''' </summary>
    Private Sub JournalBtn_Click(sender As Object, e As EventArgs) Handles JournalBtn.Click
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The type is compared with equals, so 'Journal' does not include 'JournalAdv' rows. The
        ' next handler sums those separately.
        cmd.CommandText = "SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Journal' and LedSinVoucherDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' Val reads the sum's text; no journal vouchers in range give 0.
        journalamt.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        journalamt.Text = String.Format(adbl, CDbl(journalamt.Text))
        ' Strips commas, so the shown figure has no group separators.
        journalamt.Text = journalamt.Text.Replace(",", String.Empty)

        'Count the numbers of journal------------------------------------------------------------------------------------
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'Journal' and LedSinVoucherDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            journalnos.Text = anos
        End If
        cndcon.Close()
        ' Continues the refresh into the JournalAdv section.
        JournalAdv_Click(sender, e)
    End Sub

    ''' <summary>
    ''' JournalAdv section: the total goes to jadvamt and the count to jadvnos. It then hands over
    ''' to the quotation section, where the source table changes from LedgerVoucherTBL to
    ''' TransactionSingleTBL.
    ''' </summary>
    Private Sub JournalAdv_Click(sender As Object, e As EventArgs) Handles JournalAdv.Click
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Same filter shape as the other ledger sections, with 'JournalAdv' as the voucher type.
        cmd.CommandText = "SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'JournalAdv' and LedSinVoucherDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' A NULL sum becomes 0 here as in the other sections.
        jadvamt.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        jadvamt.Text = String.Format(adbl, CDbl(jadvamt.Text))
        jadvamt.Text = jadvamt.Text.Replace(",", String.Empty)

        'Count the numbers of journal adv------------------------------------------------------------------------------------
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinBranch = @branch" &
                " and LedSinVoucherType = 'JournalAdv' and LedSinVoucherDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            jadvnos.Text = anos
        End If
        cndcon.Close()
        ' Continues into the quotation section, the first of four document sections that read
        ' TransactionSingleTBL.
        qotbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Quotation section: one net total for all quotations in range, then three counts split by
    ''' MSProcessStatus into imported, non-imported and partially imported.
    ''' </summary>
    Private Sub qotbtn_Click(sender As Object, e As EventArgs) Handles qotbtn.Click
        ' The connection string is rebuilt from the text in Form1's box, with Persist Security
        ' Info added. The counts therefore connect with whatever that box holds when the handler
        ' runs. It is set again before each count below.
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        '-----------------This cell fetches total amount of quotations--------------------------------------------------------------------------------------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The total covers every quotation in range whatever its MSProcessStatus, while the counts
        ' below cover only three status values. With 10 quotations of which 4 are Imported, 3 Non
        ' Imported and 2 Partially Imported, the counts add up to 9, and the tenth appears only in
        ' the total.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @branch" &
                " and MSVoucherType = 'Quotation' and MSDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' MSNetTotal is the summed column in the document sections. A NULL sum becomes 0 through
        ' Val.
        qottotalamt.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        qottotalamt.Text = String.Format(adbl, CDbl(qottotalamt.Text))
        ' Commas are stripped from the formatted quotation total.
        qottotalamt.Text = qottotalamt.Text.Replace(",", String.Empty)
        '-----------This cell fetches Number of imported quotations------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Status literals must match exactly, including the space in 'Non Imported' and 'Partially
        ' Imported', or that count stays at 0.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Quotation' and MSProcessStatus = 'Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        ' A new reader is opened on cndcon for this count; the reader from the total used con,
        ' which is already closed.
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            qotimpcout.Text = anos
        End If
        cndcon.Close()

        '-----------This cell fetches Number of non imported quotations------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Quotation' and MSProcessStatus = 'Non Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        ' Each count gets its own reader variable. The previous count's connection was closed
        ' before this reader was opened.
        Dim arnos1 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos1 As Object
        If arnos1.Read Then
            anos1 = arnos1(0).ToString
            qotnonimpcount.Text = anos1
        End If
        cndcon.Close()

        '-----------This cell fetches Number of partially imported quotations------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Quotation' and MSProcessStatus = 'Partially Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos2 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos2 As Object
        If arnos2.Read Then
            anos2 = arnos2(0).ToString
            qotpartiallyimpcount.Text = anos2
        End If
        cndcon.Close()
        ' Continues into the delivery note section.
        dnbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Delivery note section: the net total goes to dntotal, then Imported to dnimported, Non
    ''' Imported to dnnonimported and Partially Imported to dnpartiallyimp.
    ''' </summary>
    Private Sub dnbtn_Click(sender As Object, e As EventArgs) Handles dnbtn.Click
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        '-----------------This cell fetches total amount of delivery notes--------------------------------------------------------------------------------------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' As with quotations, this total includes delivery notes of every status, so it can cover
        ' more notes than the three counts add up to.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @branch" &
                " and MSVoucherType = 'Delivery Note' and MSDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' No delivery notes in range give a NULL sum, which Val turns into 0.
        dntotal.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        dntotal.Text = String.Format(adbl, CDbl(dntotal.Text))
        dntotal.Text = dntotal.Text.Replace(",", String.Empty)
        '-----------This cell fetches Number of processed delivery note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Each of the three counts uses the total's filter plus one status value, so a note falls
        ' into at most one of them.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Delivery Note' and MSProcessStatus = 'Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            dnimported.Text = anos
        End If
        cndcon.Close()

        '-----------This cell fetches Number of Outstanding delivery note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Non Imported count goes to dnnonimported.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Delivery Note' and MSProcessStatus = 'Non Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos1 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos1 As Object
        If arnos1.Read Then
            anos1 = arnos1(0).ToString
            dnnonimported.Text = anos1
        End If
        cndcon.Close()

        '-----------This cell fetches Number of partially imported delivery note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Delivery Note' and MSProcessStatus = 'Partially Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos2 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos2 As Object
        If arnos2.Read Then
            anos2 = arnos2(0).ToString
            dnpartiallyimp.Text = anos2
        End If
        cndcon.Close()
        ' Continues into the receipt note section.
        rnbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Receipt note section: the net total goes to rntotal, then Imported to importedrn, Non
    ''' Imported to nonimprn and Partially Imported to partiallyimprn.
    ''' </summary>
    Private Sub rnbtn_Click(sender As Object, e As EventArgs) Handles rnbtn.Click
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        '-----------------This cell fetches total amount of receipt notes--------------------------------------------------------------------------------------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Same table and filters as the other document sections; only the MSVoucherType literal
        ' 'Receipt Note' changes.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @branch" &
                " and MSVoucherType = 'Receipt Note' and MSDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' Val gives 0 for a NULL sum when no receipt notes fall in range.
        rntotal.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        rntotal.Text = String.Format(adbl, CDbl(rntotal.Text))
        rntotal.Text = rntotal.Text.Replace(",", String.Empty)
        '-----------This cell fetches Number of processed Receipt note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Imported count goes to importedrn.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Receipt Note' and MSProcessStatus = 'Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            importedrn.Text = anos
        End If
        cndcon.Close()

        '-----------This cell fetches Number of Outstanding Receipt note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Non Imported count goes to nonimprn.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Receipt Note' and MSProcessStatus = 'Non Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos1 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos1 As Object
        If arnos1.Read Then
            anos1 = arnos1(0).ToString
            nonimprn.Text = anos1
        End If
        cndcon.Close()

        '-----------This cell fetches Number of partially imported Receipt note------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Partially Imported count goes to partiallyimprn.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Receipt Note' and MSProcessStatus = 'Partially Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos2 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos2 As Object
        If arnos2.Read Then
            anos2 = arnos2(0).ToString
            partiallyimprn.Text = anos2
        End If
        cndcon.Close()
        ' Continues into the purchase order section.
        pobtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Purchase order section: the net total goes to pototal, then Imported to poimported, Non
    ''' Imported to pononimp and Partially Imported to popartial. Afterwards the chain moves on to
    ''' sobtn_Click.
    ''' </summary>
    Private Sub pobtn_Click(sender As Object, e As EventArgs) Handles pobtn.Click
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        '-----------------This cell fetches total amount of purchase orders--------------------------------------------------------------------------------------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Sums MSNetTotal for every purchase order in range, of any status.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @branch" &
                " and MSVoucherType = 'Purchase Order' and MSDate between @start And @end"
        cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cmd.ExecuteNonQuery()
        Dim arslt As SqlDataReader = cmd.ExecuteReader
        Dim astr As String
        If arslt.Read Then
            astr = arslt(0).ToString
        End If
        con.Close()
        ' Val turns a NULL sum into 0 before formatting.
        pototal.Text = Val(astr)
        Dim adbl As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        pototal.Text = String.Format(adbl, CDbl(pototal.Text))
        ' Strips commas from the formatted purchase order total.
        pototal.Text = pototal.Text.Replace(",", String.Empty)
        '-----------This cell fetches Number of processed purchase orders------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Imported count goes to poimported.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Purchase Order' and MSProcessStatus = 'Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos As SqlDataReader = cndcmd.ExecuteReader
        Dim anos As Object
        If arnos.Read Then
            anos = arnos(0).ToString
            poimported.Text = anos
        End If
        cndcon.Close()

        '-----------This cell fetches Number of Outstanding purchase orders------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Non Imported count goes to pononimp.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Purchase Order' and MSProcessStatus = 'Non Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos1 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos1 As Object
        If arnos1.Read Then
            anos1 = arnos1(0).ToString
            pononimp.Text = anos1
        End If
        cndcon.Close()

        '-----------This cell fetches Number of partially imported purchase orders------------------------------------------------------------------------------------------
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The Partially Imported count goes to popartial.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSBranch = @branch" &
               " and MSVoucherType = 'Purchase Order' and MSProcessStatus = 'Partially Imported' and MSDate between @start And @end"
        cndcmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@start", Me.StartDate.Value.Date)
        cndcmd.Parameters.AddWithValue("@end", Me.EndDate.Value.Date)
        cndcmd.ExecuteNonQuery()
        Dim arnos2 As SqlDataReader = cndcmd.ExecuteReader
        Dim anos2 As Object
        If arnos2.Read Then
            anos2 = arnos2(0).ToString
            popartial.Text = anos2
        End If
        cndcon.Close()
        ' Hands on to sobtn_Click, the next link in the chain after purchase orders.
        sobtn_Click(sender, e)
    End Sub

End Class
