' Vouchers for the report and tax tests: one bill (TransactionSingleTBL), its item lines
' (TransactionsTBL) and its ledger entries (LedgerMainTBL), as a saved voucher leaves them.
Public MustInherit Class ReportsData
    ' The main window as after login. Its classic home opens a Sales voucher at once; the user
    ' closes it before opening reports.
    Public Shared Function OpenMain() As MdiMainFrm
        ' An exception from opening the main window is written to the console and not rethrown, so
        ' the forms checks below still run and decide what the test sees.
        Try
            MainWindow.Open()
        Catch ex As Exception
            Console.WriteLine("OPEN: " & ex.GetType().Name & " " & ex.Message)
        End Try
        Dim forms = Global.DordaFen.My.MyProject.Forms
        ' Only a visible voucher form is closed; if the classic home did not show it, it is left
        ' untouched.
        If forms.MainTransaction2.Visible Then forms.MainTransaction2.Close()
        If Not forms.MdiMainFrm.Visible Then forms.MdiMainFrm.Show()
        Pump(0.3)
        ' Messages is cleared after the pump, so messages raised while opening are never counted
        ' by the Assert.Empty and Assert.Single checks on Messages in the report tests.
        Messages.Clear()
        Return forms.MdiMainFrm
    End Function

    ''' <summary>
    ''' The result is the prefix, a space and the first eight hex digits of a new GUID without
    ''' hyphens, for example "F5 Item" followed by eight digits. Each test's parties, items and
    ''' batches therefore differ from rows left by earlier runs.
    ''' </summary>
    Public Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Arguments come as name, value pairs in that order, so an odd count indexes past the end of
    ''' args.
    ''' </summary>
    Public Shared Sub Exec(sql As String, ParamArray args As Object())
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To args.Length - 1 Step 2
                    ' A Nothing value is sent as DBNull, so an optional argument left out is
                    ' stored as SQL NULL. For example, AddBill without batch saves MBatchCode as
                    ' NULL.
                    cmd.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Parameters are paired and NULL-mapped exactly as in Exec. ExecuteScalar returns the first
    ''' column of the first row, or Nothing when the query yields no row.
    ''' </summary>
    Public Shared Function Scalar(sql As String, ParamArray args As Object()) As Object
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To args.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A bill of one item line: qty x rate, tax at taxPer %, cost per unit; cash paid in full.
    ' Returns the invoice number used (unique per voucher name).
    Public Shared Function AddBill(voucher As String, voucherType As String, party As String, item As String, day As Date,
                            qty As Decimal, rate As Decimal, taxPer As Decimal, cost As Decimal,
                            Optional category As String = "General", Optional batch As String = Nothing, Optional expiry As Date? = Nothing) As Integer
        ' The number is the highest MSInvNo for this voucher name plus 1000, or 1000 when there is
        ' none because ISNULL turns the empty MAX into 0. With 1005 as the highest, the next bill
        ' is 2005.
        Dim invNo = CInt(Scalar("SELECT ISNULL(MAX(MSInvNo), 0) + 1000 FROM TransactionSingleTBL WHERE MSVoucherName = @v", "@v", voucher))
        ' Example with qty 2, rate 50, tax 10 % and cost 30: taxable 100, tax 10, net 110 and
        ' profit 2 x (50 - 30) = 40. These are the 110 and 100 the bill-wise report test expects.
        Dim taxable = qty * rate, tax = taxable * taxPer / 100, net = taxable + tax, profit = qty * (rate - cost)
        ' The cash amount equals the net total, and the credit and bank amounts are 0, so the bill
        ' counts as fully paid. MSDateTime is stored as MM/dd/yyyy text, unlike MSDate.
        Exec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSDate, MSTime, MSUser, MSBranch, MSTotalQty, MSGrandTotal, MSDiscountTotal, MSTaxableAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAccount, MSMOPCashAmt, MSMOPBankAmt, MSMOPCreditAmt, MSExtraAccounts, MSSgstTotal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSNonTaxableValue, MSTotalCost, MSEmployee, MSProcessStatus, MSTransactionBranch, MSDateTime) " &
             "VALUES (@v, @t, @n, @p, @d, '10:00:00', @u, @b, @q, @g, 0, @tx, @tax, @net, @pr, 'Cash', 'Cash', @net, 0, 0, 0, 0, 0, 0, 0, 0, @cost, '', 'Completed', @b, @dt)",
             "@v", voucher, "@t", voucherType, "@n", invNo, "@p", party, "@d", day, "@u", User, "@b", Branch, "@q", qty, "@g", taxable,
             "@tx", taxable, "@tax", tax, "@net", net, "@pr", profit, "@cost", qty * cost, "@dt", day.ToString("MM/dd/yyyy"))
        ' Only Purchase, Sales Return and Stock Adjustment IN put the quantity into MQtyIN. Every
        ' other type, including Sales and Stock Transfer, puts it into MQtyOUT.
        Dim inType = voucherType = "Purchase" OrElse voucherType = "Sales Return" OrElse voucherType = "Stock Adjustment IN"
        ' The item name also fills MItemCode. The line is always serial 1 at 'Main Location', and
        ' its per-item tax rate is rate x taxPer / 100.
        Exec("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MParty, MDate, MTime, MUser, MBranch, MMop, MSlNo, MItemName, MItemCode, MUnit, MCategory, MManufacturer, MBatchCode, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN, MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTaxRatePerItem, MGrandTotal, MDiscountTotal, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MProfitPerQty, MProfitTotal, MTotalCost, MTransactionBranch, MStkLocation, MProcessStatus, MSgstAmtTotal, MCgstAmtTotal, MIgstAmtTotal, MCessAmtTotal, MNonTaxableValue, MFreeQty, MFreeAmt, MRebateAmt) " &
             "VALUES (@v, @t, @n, @p, @d, '10:00:00', @u, @b, 'Cash', 1, @i, @i, 'Nos', @c, '', @bc, @ex, 'VAT', @tp, @q, @qin, @qout, @r, 0, 0, @r, @trate, @tx, 0, @tx, @tax, @net, @cost, @r, @ppq, @pr, @tc, @b, 'Main Location', 'Completed', 0, 0, 0, 0, 0, 0, 0, 0)",
             "@v", voucher, "@t", voucherType, "@n", invNo, "@p", party, "@d", day, "@u", User, "@b", Branch, "@i", item, "@c", category,
             "@bc", batch, "@ex", If(expiry.HasValue, CObj(expiry.Value), Nothing), "@tp", taxPer, "@q", qty, "@qin", If(inType, qty, 0D), "@qout", If(inType, 0D, qty),
             "@r", rate, "@trate", rate * taxPer / 100, "@tx", taxable, "@tax", tax, "@net", net, "@cost", cost, "@ppq", rate - cost, "@pr", profit, "@tc", qty * cost)
        ' Tests use the returned number to find the voucher again, for example by comparing it
        ' with the voucher form's TempVcno.
        Return invNo
    End Function

    ' The rows of one data set of a report as its Excel export writes them (the .xlsx bytes the
    ' report viewer saves), each row keyed by the report's field names.
    Public Shared Function Exported(report As Microsoft.Reporting.WinForms.LocalReport, dataSet As String) As List(Of IDictionary(Of String, Object))
        ' The report is rendered to .xlsx bytes in memory, and MiniExcel reads the sheet named
        ' dataSet, with its first row as the keys.
        Using ms As New IO.MemoryStream(report.Render("EXCELOPENXML"))
            Return MiniExcelLibs.MiniExcel.Query(ms, useHeaderRow:=True, sheetName:=dataSet).Cast(Of IDictionary(Of String, Object))().ToList()
        End Using
    End Function

    ' One ledger line of a voucher (LedgerMainTBL).
    Public Shared Sub AddLedgerLine(voucher As String, voucherType As String, no As Integer, day As Date, ledger As String, dr As Decimal, cr As Decimal,
                             Optional group As String = "Sundry Debtors", Optional under As String = "Assets", Optional other As String = "", Optional status As String = "Pending")
        ' LedBalance and LedBalanceAmt are both dr - cr, so a 250 debit carries 250 and a 300
        ' credit carries -300. The settled amount starts at 0, and the due date equals the entry
        ' date.
        Exec("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, Ledger2, LedOverdueDays, LedDueDate) " &
             "VALUES (@v, @t, @b, @d, @n, 1, @l, @dr, @cr, @bal, '', @g, @un, 0, @bal, @s, @u, @o, 0, @d)",
             "@v", voucher, "@t", voucherType, "@b", Branch, "@d", day, "@n", no, "@l", ledger, "@dr", dr, "@cr", cr, "@bal", dr - cr,
             "@g", group, "@un", under, "@s", status, "@u", User, "@o", other)
    End Sub
End Class
