' Area J (dashboards, CRM and business tools, jobs J1-J12), driven from the main window's
' Dashboard and Tools menus and the classic home's Business Tools.
Public Class BusinessTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' The first start also opens the classic home, whose load opens a Sales voucher and hides the
    ' main window; the main window is then shown again, as its children need.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        If Not main.Visible Then main = MainWindow.Open()
        Return main
    End Function

    ' Runs act on the first visible form of type T once it shows: drives a form the program opens
    ' with ShowDialog, whose modal loop keeps the test waiting until the form closes.
    Private Shared Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                  If frm Is Nothing Then Return
                                  poll.Stop()
                                  act(frm)
                              End Sub
        poll.Start()
    End Sub

    ' A day of the past that no other test posts on, so a dashboard's period holds only this test's rows.
    Private Shared Function QuietDay() As Date
        Return New Date(1990, 1, 1).AddDays(New Random().Next(0, 3650))
    End Function

    ' J1: Dashboard > Financial Status sums each ledger type's postings; choosing Customer lists the
    ' customer ledger with its receivable balance.
    <Fact>
    Public Sub J1_FinancialStatusShowsAReceivable()
        Dim party = Unique("Debtor")
        Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType) VALUES (@p0, 'Customer')", party)
        Scalar("INSERT INTO LedgerMainTBL (LedDate, LedBranch, LedLedgerName, LedDr, LedCr, LedVoucherName, LedVoucherType, LedVoucherNumber) VALUES (@p0, @p1, @p2, 150, 40, 'Sales', 'Sales', '1')", Date.Today.AddDays(-1), Branch, party)
        Dim main = OpenMain()
        main.FinancialStatusDashboardToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.AccountsDashBoardFrm
        Dim row = frm.TypeGrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("LedgerType").Value) = "Customer")
        frm.TypeGrid.CurrentCell = row.Cells("LedgerType")
        Pump(0.3)
        Dim led = frm.LedgerGrid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Ledger").Value) = party)
        Assert.Equal(110D, CDec(led.Cells("Balance").Value))
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J2: Dashboard > Transactions Dashboard totals the branch's sales of the chosen period, and
    ' the cash sales apart.
    <Fact>
    Public Sub J2_TransactionsDashboardTotalsThePeriodsSales()
        Dim day = QuietDay()
        Dim no = New Random().Next(700000, 999999)
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSModeOfPayment) VALUES (@p0, @p1, 'Sales', 'Sales', @p2, 123.5, 'Cash')", day, Branch, no)
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSModeOfPayment) VALUES (@p0, @p1, 'Sales', 'Sales', @p2, 76.5, 'Credit')", day, Branch, no + 1)
        Dim main = OpenMain()
        main.TransactionsDashboardToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.TransactionsDashboard
        frm.StartDate.Value = day
        frm.EndDate.Value = day
        frm.TransactionCalc.PerformClick()
        Pump(0.5)
        Assert.Equal(200D, CDec(frm.DashSales.Text))
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J2 for a user whose regional date separator is not a slash (Hungarian "2026. 12. 18."): the
    ' dashboard still totals the period's sales.
    <Fact>
    Public Sub J2_TransactionsDashboardTotalsUnderAnotherDateSeparator()
        Dim day = QuietDay()
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSModeOfPayment) VALUES (@p0, @p1, 'Sales', 'Sales', @p2, 200, 'Cash')", day, Branch, New Random().Next(700000, 999999))
        Dim main = OpenMain()
        main.TransactionsDashboardToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.TransactionsDashboard
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hu-HU")
            frm.StartDate.Value = day
            frm.EndDate.Value = day
            frm.TransactionCalc.PerformClick()
            Pump(0.5)
            Assert.Equal(200D, CDec(frm.DashSales.Text))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            frm.Close()
        End Try
        Assert.Empty(Errors)
    End Sub

    ' J3: Dashboard > Branch Summary sums each branch's sales of the period into its row: total,
    ' cash part and profit.
    <Fact>
    Public Sub J3_BranchSummaryTotalsEachBranch()
        Dim day = QuietDay()
        Dim shop = Unique("Shop")
        Scalar("INSERT INTO BranchHeadTbl (BranchName) VALUES (@p0)", shop)
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAmt, MSMOPBankAmt, MSMOPCreditAmt) VALUES (@p0, @p1, 'Sales', 'Sales', 1, 80, 12, 'Cash', 80, 0, 0)", day, shop)
        Dim main = OpenMain()
        main.BranchSummaryToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.TransactionsAllBranchesDashboard
        frm.StartDate.Value = day
        frm.EndDate.Value = day
        frm.ShowBtn.PerformClick()
        Pump(0.5)
        Dim row = frm.BranchHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = shop)
        Assert.Equal(80D, CDec(row.Cells(1).Value))
        Assert.Equal(80D, CDec(row.Cells(2).Value))
        Assert.Equal(12D, CDec(row.Cells(5).Value))
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J9: Business Tools > Inquiry / Follow Up: a new status, then an inquiry under it (Save And
    ' Close); the list, refreshed on closing, counts the branch's inquiries per status.
    <Fact>
    Public Sub J9_InquiryIsRecordedAndCounted()
        Dim status = Unique("Hot")
        Dim customer = Unique("Enquirer")
        Dim clerk = Unique("Sam")
        Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType) VALUES (@p0, 'Employee')", clerk)
        Dim main = OpenMain()
        Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        If home.SettingPnl.Visible Then home.Button4.PerformClick()
        If Not home.Panel1.Visible Then home.ToolBtn2.PerformClick()
        home.inquirybtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.InquiryMgmt
        Assert.True(frm.Visible)
        WhenShown(Of NewStatus)(Sub(dlg)
                                    dlg.StatusTxt.Text = status
                                    dlg.SaveAndNew.PerformClick()
                                    dlg.Close()
                                End Sub)
        frm.CheckBox1.Checked = True
        frm.Button2.PerformClick()
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM InquiryStatusTbl WHERE inqTittle = @p0", status)))
        frm.NewBtn.PerformClick()
        Pump(0.5)
        Dim inq = Global.DordaFen.My.MyProject.Forms.NewInquiry
        inq.InqAgent.Text = "Walk-in"
        inq.InqEmployee.Text = clerk
        Assert.Equal(clerk, inq.InqEmployee.Text)
        inq.InqStatus.Text = status
        Assert.Equal(status, inq.InqStatus.Text)
        inq.inqEnquirer.Text = customer
        inq.inqMobNo.Text = "12345678"
        inq.inqNotes.Text = "Wants a quote"
        inq.SaveAndNew.PerformClick()
        Assert.Equal(status, Scalar("SELECT inqStatus FROM InquiryListTbl WHERE inqCustomer = @p0 AND inqBranch = @p1", customer, Branch))
        Assert.False(inq.Visible)
        Pump(1)
        Dim row = frm.InquiryStatusTblDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = status)
        Assert.Equal(1D, CDec(row.Cells(1).Value))
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J10: Tools > Reminders: today's button counts the branch's pending reminders (today, next
    ' days, all) and lists today's, among them one due today.
    <Fact>
    Public Sub J10_RemindersCountAndListTodaysPending()
        Dim note = Unique("Call back")
        Scalar("INSERT INTO Reminder (RemDate, RemStatus, RemNote, ReminderBranch, RemUser, RemBranch, RemDescription, RemVoucher, RemVoucherNumber, RemParty) VALUES (@p0, 'Pending', @p1, @p2, @p3, @p2, '', '', 0, '')", Date.Today, note, Branch, User)
        Dim main = OpenMain()
        main.RemindersToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.Reminders
        frm.CndBtn.PerformClick()
        Pump(0.3)
        Dim pending = CInt(Scalar("SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' AND ReminderBranch = @p0", Branch))
        Dim today = CInt(Scalar("SELECT COUNT(RemID) FROM Reminder WHERE RemStatus = 'Pending' AND ReminderBranch = @p0 AND RemDate = @p1", Branch, Date.Today))
        Assert.Equal(CStr(pending), frm.PendingCound.Text)
        Assert.Equal(CStr(today), frm.todaycount.Text)
        Assert.Equal("Today", frm.SelectionLbl.Text)
        Assert.Contains(frm.DordaFenDBDataSet.Reminder.Rows.Cast(Of DataRow)(), Function(r) CStr(r("RemNote")) = note)
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J11: Tools > Business Notes > Add keeps a note of the branch.
    <Fact>
    Public Sub J11_BusinessNoteIsKept()
        Dim head = Unique("Supplier visit")
        Dim main = OpenMain()
        main.BusinessNotesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NotesFrm
        Dim before = CInt(Scalar("SELECT COUNT(*) FROM NotesTBL"))
        For Each note In {"Bring samples", "Pay the loan"}
            frm.Button5.PerformClick()
            frm.TextBox1.Text = head
            frm.TextBox2.Text = note
            frm.AddBtn.PerformClick()
            Pump(0.3)
        Next
        Assert.Equal(before + 2, CInt(Scalar("SELECT COUNT(*) FROM NotesTBL")))
        Assert.Equal("Bring samples", Scalar("SELECT MIN(NoteDescription) FROM NotesTBL WHERE NoteHead = @p0 AND NoteBranch = @p1", head, Branch))
        Assert.Equal("Pay the loan", Scalar("SELECT MAX(NoteDescription) FROM NotesTBL WHERE NoteHead = @p0 AND NoteBranch = @p1", head, Branch))
        Assert.False(frm.Panel1.Visible)
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J11: Add with an empty title refuses with the program's message and keeps nothing.
    <Fact>
    Public Sub J11_NoteWithoutTitleIsRefused()
        Dim text = Unique("Orphan")
        Dim main = OpenMain()
        main.BusinessNotesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NotesFrm
        frm.Button5.PerformClick()
        frm.TextBox1.Text = ""
        frm.TextBox2.Text = text
        frm.AddBtn.PerformClick()
        Pump(0.3)
        Assert.Contains("Please Fill Compleatly", Messages)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM NotesTBL WHERE NoteDescription = @p0", text)))
        frm.Close()
    End Sub

    ' J11: Delete while the search shows no note deletes nothing and the screen stays usable.
    <Fact>
    Public Sub J11_DeleteWithNoNoteShownDeletesNothing()
        Dim main = OpenMain()
        main.BusinessNotesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NotesFrm
        Dim before = CInt(Scalar("SELECT COUNT(*) FROM NotesTBL"))
        frm.ItemSearchModeComboBox.Text = "By Tittle"
        frm.SearchText2.Text = Unique("No such note")
        Assert.Equal(0, frm.NotesTBLBindingSource.Count)
        frm.DelBtn.PerformClick()
        Pump(0.3)
        Assert.Equal(before, CInt(Scalar("SELECT COUNT(*) FROM NotesTBL")))
        frm.Close()
    End Sub

    ' J7: Tools > Management Tools > Sales Management counts the branch's quotations not yet
    ' taken into an order or invoice.
    <Fact>
    Public Sub J7_SalesProcessCountsOpenQuotations()
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSProcessStatus) VALUES (@p0, @p1, 'Quotation', 'Quotation', @p2, 10, 'Non Imported')", Date.Today, Branch, New Random().Next(700000, 999999))
        Dim main = OpenMain()
        main.SalesManagementToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.SalesProcessDashboard
        frm.CalcBtn.PerformClick()
        Dim open = CInt(Scalar("SELECT COUNT(MSID) FROM TransactionSingleTBL WHERE MSProcessStatus = 'Non Imported' AND MSBranch = @p0 AND MSVoucherType = 'Quotation'", Branch))
        Assert.True(open > 0)
        Assert.Equal(CStr(open), frm.qotcount.Text)
        Assert.Empty(Errors)
        frm.Close()
    End Sub

    ' J8: Tools > Management Tools > Purchase Management counts the branch's purchase orders not
    ' yet received.
    <Fact>
    Public Sub J8_PurchaseProcessCountsOpenOrders()
        Scalar("INSERT INTO TransactionSingleTBL (MSDate, MSBranch, MSVoucherName, MSVoucherType, MSInvNo, MSNetTotal, MSProcessStatus) VALUES (@p0, @p1, 'Purchase Order', 'Purchase Order', @p2, 10, 'Non Imported')", Date.Today, Branch, New Random().Next(700000, 999999))
        Dim main = OpenMain()
        main.PurchaseManagementToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.PurchaseProcessDashboard
        frm.CalcBtn.PerformClick()
        Dim open = CInt(Scalar("SELECT COUNT(MSID) FROM TransactionSingleTBL WHERE MSProcessStatus = 'Non Imported' AND MSBranch = @p0 AND MSVoucherType = 'Purchase Order'", Branch))
        Assert.True(open > 0)
        Assert.Equal(CStr(open), frm.salesordercount.Text)
        Assert.Empty(Errors)
        frm.Close()
    End Sub
End Class
