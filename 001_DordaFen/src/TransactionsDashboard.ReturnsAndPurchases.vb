' Fills the sales return, purchase, purchase return and receipt sections of the dashboard from
' aggregate queries filtered by the branch label on the main form and the two date pickers. Each
' section handler ends by calling the next one. Clicking the sales return button therefore
' cascades through purchases, purchase returns and receipts and then into DashPaymentBTN_Click,
' while a later button refreshes only from its own section onward. Amount queries run on con and
' cmd and count queries on cndcon and cndcmd, and each block opens its connection for one query
' and closes it again. AddDashboardParameters supplies the shared @Branch, @StartDate and @EndDate
' values, and the purchase and receipt sections first check the main form's permission grid and
' may show "Hidden" instead of figures.
Imports System.Data.Sql
Imports System.Data.SqlClient
Partial Public Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the three filter values to a command that does not yet hold them. The values are read
    ''' when the helper is called, so a change to the branch label or to either date picker shows up
    ''' in the next query, even partway through one refresh. Only the parameter names tie these
    ''' values to the SQL. That is why the same helper serves both the TransactionSingleTBL queries
    ''' and the LedgerVoucherTBL queries, whose column names differ.
    ''' </summary>
    Private Sub AddDashboardParameters(command As SqlCommand)
        command.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        command.Parameters.AddWithValue("@StartDate", StartDate.Value.Date)
        command.Parameters.AddWithValue("@EndDate", EndDate.Value.Date)
    End Sub

    ''' <summary>
    ''' Sales returns are split by mode of payment into Cash, Bank, Credit and Mixed amounts,
    ''' followed by an overall amount and a voucher count. The handler then starts the purchase
    ''' section.
    ''' </summary>
    Private Sub SrtnBtn_Click(sender As Object, e As EventArgs) Handles SrtnBtn.Click
        ' ======== Cash
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        ' The command comes from con, so it runs on that connection. Amounts use con and counts
        ' use cndcon, and every block closes its connection before the next block opens one.
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' The mode queries differ only in the MSModeOfPayment literal. Matching is on the exact
        ' text, so a row stored with any other mode value lands only in the overall total further
        ' down.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSModeOfPayment = 'Cash' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal As String
        Dim sdr As SqlDataReader = cmd.ExecuteReader()
        If (sdr.Read() = True) Then
            Dtotal = sdr(0).ToString()
        End If
        con.Close()
        ' Worked case: a SUM of 1500.5 becomes "1500.5" as text, and Val gives 1500.5. With N2 in
        ' the format box, String.Format gives "1,500.50" and Replace leaves "1500.50". A NULL sum
        ' becomes 0 and shows as "0.00" under N2.
        CashRtnAmt.Text = Val(Dtotal)
        ' The pattern is rebuilt from the main form's text box in every block, so all amount
        ' labels follow its current setting. An empty box gives "{0:}", which uses the general
        ' format, so 1500.5 shows as "1500.5".
        Dim specifier0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' The label text is parsed back to a Double here because the previous line stored the
        ' number as text.
        CashRtnAmt.Text = String.Format(specifier0, CDbl(CashRtnAmt.Text))
        CashRtnAmt.Text = CashRtnAmt.Text.Replace(",", String.Empty)
        ' '============Bank
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSModeOfPayment = 'Bank' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dbank As String
        Dim sdrbank As SqlDataReader = cmd.ExecuteReader()
        If (sdrbank.Read() = True) Then
            Dbank = sdrbank(0).ToString()
        End If
        con.Close()
        BankRtnAmt.Text = Val(Dbank)
        Dim specifier00 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        BankRtnAmt.Text = String.Format(specifier00, CDbl(BankRtnAmt.Text))
        BankRtnAmt.Text = BankRtnAmt.Text.Replace(",", String.Empty)
        '==================Credit
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSModeOfPayment = 'Credit' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dcredit As String
        Dim sdrcredit As SqlDataReader = cmd.ExecuteReader()
        If (sdrcredit.Read() = True) Then
            Dcredit = sdrcredit(0).ToString()
        End If
        con.Close()
        CreditRtnamt.Text = Val(Dcredit)
        Dim specifier05 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        CreditRtnamt.Text = String.Format(specifier05, CDbl(CreditRtnamt.Text))
        CreditRtnamt.Text = CreditRtnamt.Text.Replace(",", String.Empty)
        '===============Mixed
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSModeOfPayment = 'Mixed' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dmixed As String
        Dim sdrmixed As SqlDataReader = cmd.ExecuteReader()
        If (sdrmixed.Read() = True) Then
            Dmixed = sdrmixed(0).ToString()
        End If
        con.Close()
        MixedRtnAmt.Text = Val(Dmixed)
        Dim specifier06 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        MixedRtnAmt.Text = String.Format(specifier06, CDbl(MixedRtnAmt.Text))
        MixedRtnAmt.Text = MixedRtnAmt.Text.Replace(",", String.Empty)
        '===========Total
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' The overall amount has no mode condition, so it covers every mode, including values
        ' other than the four above. With Cash 100, Bank 50, Credit 0 and Mixed 25 and no other
        ' modes, this shows 175. A row with a fifth mode makes it exceed the sum of the four
        ' labels.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal1 As String
        Dim sdrtotal As SqlDataReader = cmd.ExecuteReader()
        If (sdrtotal.Read() = True) Then
            Dtotal1 = sdrtotal(0).ToString()
        End If
        con.Close()
        TotalRtnAmt.Text = Val(Dtotal1)
        Dim specifier04 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        TotalRtnAmt.Text = String.Format(specifier04, CDbl(TotalRtnAmt.Text))
        TotalRtnAmt.Text = TotalRtnAmt.Text.Replace(",", String.Empty)

        '===========Nos
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand()
        cndcmd.CommandType = CommandType.Text
        ' The count also has no mode condition, so it matches the overall amount rather than any
        ' single mode label.
        cndcmd.CommandText = "Select COUNT(MSID) " _
              + "From TransactionSingleTBL " _
              + "WHERE MSBranch = @Branch and MSVoucherType = 'Sales Return' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim dr0 As SqlDataReader
        dr0 = cndcmd.ExecuteReader()
        ' If no row is read, the label keeps the text it showed after the previous refresh.
        If (dr0.Read() = True) Then
            Dim totalNos = dr0(0).ToString
            TotalRtnNos.Text = totalNos
        End If
        cndcon.Close()
        ' Purchases refresh next. That handler only passes sender and e along, so the chain
        ' behaves the same whether it starts here or at the purchase button.
        TodayPurBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Fills purchase amounts by mode, an overall amount and a count, but only for users who are
    ''' not blocked from the 'Today Purchase' view. In either case it then goes on to purchase
    ''' returns.
    ''' </summary>
    Private Sub TodayPurBtn_Click(sender As Object, e As EventArgs) Handles TodayPurBtn.Click
        ' Filtering the main form's permission binding source narrows the bound grid to rows for
        ' this user and this voucher name, and the grid's current row is then taken from those
        ' rows. The filter stays on the binding source after this handler returns, until another
        ' handler replaces it.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Today Purchase'"
        ' A third cell equal to "Block" hides the section. When no permission row matches,
        ' CurrentRow is Nothing and AndAlso skips the cell access, so a user with no row sees the
        ' figures.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            ' Only the overall amount and the count are replaced. The cash, bank, credit and mixed
            ' labels keep whatever they showed before.
            totalpuramt.Text = "Hidden"
            PurchaseCount.Text = "Hidden"
        Else
            '=============Cash
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            ' The purchase blocks use the same steps as the sales return blocks, so the Val,
            ' format and comma-stripping behaviour and the overall-total rule carry over
            ' unchanged.
            cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSModeOfPayment = 'Cash' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim dtotalC As String
            Dim sdr As SqlDataReader = cmd.ExecuteReader()
            If (sdr.Read() = True) Then
                dtotalC = sdr(0).ToString()
            End If
            con.Close()
            cashpurchamt.Text = Val(dtotalC)
            Dim specifierC0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            cashpurchamt.Text = String.Format(specifierC0, CDbl(cashpurchamt.Text))
            cashpurchamt.Text = cashpurchamt.Text.Replace(",", String.Empty)
            '==========Bank
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSModeOfPayment = 'Bank' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim DtotalB As String
            Dim sdrB As SqlDataReader = cmd.ExecuteReader()
            If (sdrB.Read() = True) Then
                DtotalB = sdrB(0).ToString()
            End If
            con.Close()
            bankpuramt.Text = Val(DtotalB)
            Dim specifierB0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            bankpuramt.Text = String.Format(specifierB0, CDbl(bankpuramt.Text))
            bankpuramt.Text = bankpuramt.Text.Replace(",", String.Empty)
            '========credit
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSModeOfPayment = 'Credit' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim dtotalCr As String
            Dim sdrCr As SqlDataReader = cmd.ExecuteReader()
            If (sdrCr.Read() = True) Then
                dtotalCr = sdrCr(0).ToString()
            End If
            con.Close()
            creditpuramt.Text = Val(dtotalCr)
            Dim specifierCr0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            creditpuramt.Text = String.Format(specifierCr0, CDbl(creditpuramt.Text))
            creditpuramt.Text = creditpuramt.Text.Replace(",", String.Empty)
            '==========mixed
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSModeOfPayment = 'Mixed' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim dtotalMx As String
            Dim sdrMx As SqlDataReader = cmd.ExecuteReader()
            If (sdrMx.Read() = True) Then
                dtotalMx = sdrMx(0).ToString()
            End If
            con.Close()
            mixedpuramt.Text = Val(dtotalMx)
            Dim specifierMx0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            mixedpuramt.Text = String.Format(specifierMx0, CDbl(mixedpuramt.Text))
            mixedpuramt.Text = mixedpuramt.Text.Replace(",", String.Empty)
            '==========total
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim DtotalPC As String
            Dim sdrPC As SqlDataReader = cmd.ExecuteReader()
            If (sdrPC.Read() = True) Then
                DtotalPC = sdrPC(0).ToString()
            End If
            con.Close()
            totalpuramt.Text = Val(DtotalPC)
            Dim specifierPC0 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            totalpuramt.Text = String.Format(specifierPC0, CDbl(totalpuramt.Text))
            totalpuramt.Text = totalpuramt.Text.Replace(",", String.Empty)
            '==========COUNT
            cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            cndcmd = cndcon.CreateCommand()
            cndcmd.CommandType = CommandType.Text
            cndcmd.CommandText = "Select COUNT(MSID) " _
                      + "From TransactionSingleTBL " _
                      + "WHERE MSBranch = @Branch and MSVoucherType = 'Purchase' and MSDate between @StartDate And @EndDate"
            AddDashboardParameters(cndcmd)
            cndcmd.ExecuteNonQuery()
            Dim dr0 As SqlDataReader
            dr0 = cndcmd.ExecuteReader()
            If (dr0.Read() = True) Then
                Dim totalNos = dr0(0).ToString
                PurchaseCount.Text = totalNos
            End If
            cndcon.Close()
        End If
        ' Purchase returns refresh next whether or not the purchase figures were hidden, so a
        ' blocked user still gets every later section updated.
        prtnbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Purchase returns get the same four mode amounts, overall amount and count as sales returns,
    ''' with no permission check beforehand. Receipts follow.
    ''' </summary>
    Private Sub prtnbtn_Click(sender As Object, e As EventArgs) Handles prtnbtn.Click
        ' ======== Cash
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSModeOfPayment = 'Cash' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal1 As String
        Dim sdr As SqlDataReader = cmd.ExecuteReader()
        If (sdr.Read() = True) Then
            Dtotal1 = sdr(0).ToString()
        End If
        con.Close()
        cashprtn.Text = Val(Dtotal1)
        Dim specifier As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        cashprtn.Text = String.Format(specifier, CDbl(cashprtn.Text))
        cashprtn.Text = cashprtn.Text.Replace(",", String.Empty)
        '=============== Bank
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSModeOfPayment = 'Bank' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal2 As String
        Dim sdr2 As SqlDataReader = cmd.ExecuteReader()
        If (sdr2.Read() = True) Then
            Dtotal2 = sdr2(0).ToString()
        End If
        con.Close()
        bankprtn.Text = Val(Dtotal2)
        Dim specifier2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        bankprtn.Text = String.Format(specifier2, CDbl(bankprtn.Text))
        bankprtn.Text = bankprtn.Text.Replace(",", String.Empty)
        '================= credit
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSModeOfPayment = 'Credit' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal3 As String
        Dim sdr3 As SqlDataReader = cmd.ExecuteReader()
        If (sdr3.Read() = True) Then
            Dtotal3 = sdr3(0).ToString()
        End If
        con.Close()
        creditprtn.Text = Val(Dtotal3)
        Dim specifier3 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        creditprtn.Text = String.Format(specifier3, CDbl(creditprtn.Text))
        creditprtn.Text = creditprtn.Text.Replace(",", String.Empty)
        '============== mixed
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSModeOfPayment = 'Mixed' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal4 As String
        Dim sdr4 As SqlDataReader = cmd.ExecuteReader()
        If (sdr4.Read() = True) Then
            Dtotal4 = sdr4(0).ToString()
        End If
        con.Close()
        mixedprtn.Text = Val(Dtotal4)
        Dim specifier4 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        mixedprtn.Text = String.Format(specifier4, CDbl(mixedprtn.Text))
        mixedprtn.Text = mixedprtn.Text.Replace(",", String.Empty)
        '=====================
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' As with sales returns, this total can differ from the four mode labels above when rows
        ' carry another mode value.
        cmd.CommandText = "SELECT SUM(MSNetTotal) FROM TransactionSingleTBL WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cmd)
        cmd.ExecuteNonQuery()
        Dim Dtotal11 As String
        Dim sdrtotal1 As SqlDataReader = cmd.ExecuteReader()
        If (sdrtotal1.Read() = True) Then
            Dtotal11 = sdrtotal1(0).ToString()
        End If
        con.Close()
        totalprtn.Text = Val(Dtotal11)
        Dim specifier01 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        totalprtn.Text = String.Format(specifier01, CDbl(totalprtn.Text))
        totalprtn.Text = totalprtn.Text.Replace(",", String.Empty)

        '==============Nos
        cndcon.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()
        cndcmd = cndcon.CreateCommand()
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(MSID) " _
                  + "From TransactionSingleTBL " _
                  + "WHERE MSBranch = @Branch and MSVoucherType = 'Purchase Return' and MSDate between @StartDate And @EndDate"
        AddDashboardParameters(cndcmd)
        cndcmd.ExecuteNonQuery()
        Dim dr0 As SqlDataReader
        dr0 = cndcmd.ExecuteReader()
        If (dr0.Read() = True) Then
            Dim totalNos1 = dr0(0).ToString
            prtnnos.Text = totalNos1
        End If
        cndcon.Close()
        ' The chain moves from the transaction table to ledger vouchers here.
        TodayReceiptsBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Receipts come from LedgerVoucherTBL, whose branch, date, amount and ID columns have their
    ''' own names, while the parameter names stay the same. Access is checked against the 'Today
    ''' Receipts' permission row in the same way as purchases, and both labels show "Hidden" when
    ''' blocked.
    ''' </summary>
    Private Sub TodayReceiptsBtn_Click(sender As Object, e As EventArgs) Handles TodayReceiptsBtn.Click
        ' This replaces the purchase filter on the shared binding source, so the current row now
        ' reflects the receipt permission for the same user.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Today Receipts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            DashReceipt.Text = "Hidden"
            ReceiptCount.Text = "Hidden"
        Else
            ' ======receipt
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            ' The amount is a single sum of LedSinAmount for 'Receipt' vouchers, with no split by
            ' mode of payment and no process status condition.
            cmd.CommandText = "SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinBranch = @Branch and LedSinVoucherType = 'Receipt' and LedSinVoucherDate between @StartDate And @EndDate"
            AddDashboardParameters(cmd)
            cmd.ExecuteNonQuery()
            Dim Dtotal1 As String
            Dim sdr1 As SqlDataReader = cmd.ExecuteReader()
            If (sdr1.Read() = True) Then
                Dtotal1 = sdr1(0).ToString()
            End If
            con.Close()
            ' Receipts use the same formatting as the transaction amounts, so with N2 a sum of
            ' 2500 shows as "2500.00".
            DashReceipt.Text = Val(Dtotal1)
            Dim specifier2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            DashReceipt.Text = String.Format(specifier2, CDbl(DashReceipt.Text))
            DashReceipt.Text = DashReceipt.Text.Replace(",", String.Empty)

            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            cndcmd = cndcon.CreateCommand()
            cndcmd.CommandType = CommandType.Text
            ' COUNT on a column counts only rows where that column is not NULL, so this is the
            ' number of receipt rows with a LedSinID.
            cndcmd.CommandText = "Select COUNT(LedSinID) " _
                      + "From LedgerVoucherTBL " _
                      + "WHERE LedSinBranch = @Branch and LedSinVoucherType = 'Receipt' and LedSinVoucherDate between @StartDate And @EndDate"
            AddDashboardParameters(cndcmd)
            cndcmd.ExecuteNonQuery()
            Dim Drcptno1 As SqlDataReader
            Drcptno1 = cndcmd.ExecuteReader()
            If (Drcptno1.Read() = True) Then
                Dim drcpt1 = Drcptno1(0).ToString
                ReceiptCount.Text = drcpt1
            End If
            cndcon.Close()
        End If
        ' Payments refresh after receipts whether or not the receipt figures were hidden, which
        ' continues the chain started by any earlier button.
        DashPaymentBTN_Click(sender, e)
    End Sub

End Class
