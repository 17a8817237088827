' The project dashboard, its project print and the new trial balance (FinanceReportFrm),
' opened from the main window as a user does.
Public Class ProjectFinanceTests

    ' A project of the branch, In Progress, as NewProject's save leaves it in ProjectHead, with a
    ' cash sale of 110 and a receipt of 40 linked to it; returns its project number.
    Private Shared Function NewProjectWithSaleAndReceipt(customer As String) As Integer
        Dim no = New Random().Next(100000, 999999999)
        ReportsData.Exec("INSERT INTO ProjectHead (ProjVcNo, ProjBranch, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectCustomerMobile, ProjectStatus, ProjectEstimatedAmount, ProjectStartDate, ProjectEndDate) VALUES (@n, @b, @d, @c, 'Site Road 1', '555', 'In Progress', 500, @t, @t)",
                         "@n", no, "@b", Branch, "@d", customer & " works", "@c", customer, "@t", Date.Today)
        Dim inv = ReportsData.AddBill("Sales", "Sales", customer, ReportsData.Unique("Item"), Date.Today, 2D, 50D, 10D, 30D)
        ReportsData.Exec("UPDATE TransactionsTBL SET MProjectRef = @n WHERE MVoucherName = 'Sales' AND MInvNo = @i AND MBranch = @b", "@n", CStr(no), "@i", inv, "@b", Branch)
        ReportsData.Exec("UPDATE TransactionSingleTBL SET MSProjectRef = @n WHERE MSVoucherName = 'Sales' AND MSInvNo = @i AND MSBranch = @b", "@n", CStr(no), "@i", inv, "@b", Branch)
        ReportsData.Exec("INSERT INTO LedgerVoucherTBL (LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinAmount, LedSinUser, LedSingProjectRef) VALUES ('Receipt', 'Receipt', @b, 1, @d, 1, 'Cash', @c, 40, @u, @n)",
                         "@b", Branch, "@d", Date.Today, "@c", customer, "@u", User, "@n", CStr(no))
        Return no
    End Function

    ' J5: Tools > Project Management lists the projects in progress; choosing one shows what was
    ' invoiced, collected and still due, and Save writes those figures to the project.
    <Fact>
    Public Sub J5_ProjectDashboardShowsAndSavesAProjectsFigures()
        Dim main = ReportsData.OpenMain()
        Dim customer = ReportsData.Unique("J5 Customer")
        Dim no = NewProjectWithSaleAndReceipt(customer)
        main.ProjectManagementToolStripMenuItem.PerformClick()
        Dim dash = Global.DordaFen.My.MyProject.Forms.ProjectDashboard
        Pump(5, Function() Not dash.Timer1.Enabled)
        ' The list shows the projects in progress; the user asks for it again to see the newest.
        dash.inProgressBtn.PerformClick()
        Pump(0.5)
        Assert.Equal("In Progress", dash.SelectionLbl.Text)
        Dim row = dash.ProjectHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(no))
        Assert.Equal(customer, row.Cells(3).Value)
        dash.ProjectHeadDataGridView.CurrentCell = row.Cells(2)
        dash.calcbtn.PerformClick()
        Pump(0.5)
        Assert.Equal(CStr(no), dash.ProjVcNoTextBox.Text)
        Assert.Equal(110D, CDec(dash.InvoicedAmtLbl.Text))
        Assert.Equal(150D, CDec(dash.CollectedTotal.Text))
        Assert.Equal(-40D, CDec(dash.BalanceAmt.Text))
        dash.SaveBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(110D, CDec(ReportsData.Scalar("SELECT ProjectActualAmount FROM ProjectHead WHERE ProjVcNo = @n AND ProjBranch = @b", "@n", no, "@b", Branch)))
        ' A project number searched with a letter in it is answered with a message.
        dash.ItemSearchModeComboBox.Text = "Project No Search"
        dash.SearchText2.Text = no & "A"
        dash.SearchBtnn.PerformClick()
        Assert.DoesNotContain(Errors, Function(x) Convert.ToString(x.StackTrace).Contains("ProjectDashboard"))
        dash.Close()
    End Sub

    ' J5: the dashboard's Print shows the chosen project through the Standard project template: the
    ' project, its receipts and its sales, under the title "Project Summary".
    <Fact>
    Public Sub J5_ProjectPrintShowsTheProjectWithItsReceiptsAndSales()
        Dim main = ReportsData.OpenMain()
        Dim customer = ReportsData.Unique("J5P Customer")
        Dim no = NewProjectWithSaleAndReceipt(customer)
        main.ProjectManagementToolStripMenuItem.PerformClick()
        Dim dash = Global.DordaFen.My.MyProject.Forms.ProjectDashboard
        Pump(5, Function() Not dash.Timer1.Enabled)
        dash.inProgressBtn.PerformClick()
        Pump(0.5)
        Dim row = dash.ProjectHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(no))
        dash.ProjectHeadDataGridView.CurrentCell = row.Cells(2)
        dash.calcbtn.PerformClick()
        Pump(0.5)
        Dim projects As List(Of IDictionary(Of String, Object)) = Nothing, receipts As List(Of IDictionary(Of String, Object)) = Nothing
        Dim sales As List(Of IDictionary(Of String, Object)) = Nothing, titles As List(Of IDictionary(Of String, Object)) = Nothing
        ' ProjectPrint opens with ShowDialog; the user picks the template, clicks Show and closes it.
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim frm = Application.OpenForms.OfType(Of ProjectPrint)().FirstOrDefault(Function(f) f.Visible)
                                  If frm Is Nothing Then Return
                                  poll.Stop()
                                  frm.ComboBox2.Text = "Standard"
                                  frm.Button3.PerformClick()
                                  projects = ReportsData.Exported(frm.ReportViewer1.LocalReport, "ProjectHead")
                                  receipts = ReportsData.Exported(frm.ReportViewer1.LocalReport, "Receipts")
                                  sales = ReportsData.Exported(frm.ReportViewer1.LocalReport, "Sales")
                                  titles = ReportsData.Exported(frm.ReportViewer1.LocalReport, "ReportTittle")
                                  frm.closebtn.PerformClick()
                              End Sub
        poll.Start()
        dash.Button8.PerformClick()
        poll.Dispose()
        Assert.Empty(Messages)
        Dim project = Assert.Single(projects)
        Assert.Equal(customer, project("ProjectCustomer"))
        Assert.Equal(40D, CDec(Assert.Single(receipts)("LedSinAmount")))
        Assert.Equal(110D, CDec(Assert.Single(sales)("MNetTotal")))
        Dim title = Assert.Single(titles, Function(t) CStr(t("RptTittle")) = "Project Summary")
        Assert.Matches("^Report Generated At : \S+ \S+", CStr(title("ReportGeneratedAt")))
        dash.Close()
    End Sub

    ' J5: the dashboard's purchase list of a project without purchases: a double-click on the
    ' empty list opens no voucher and raises no error.
    <Fact>
    Public Sub J5_DoubleClickOnAnEmptyPurchaseListOpensNothing()
        Dim main = ReportsData.OpenMain()
        main.ProjectManagementToolStripMenuItem.PerformClick()
        Dim dash = Global.DordaFen.My.MyProject.Forms.ProjectDashboard
        Pump(5, Function() Not dash.Timer1.Enabled)
        dash.ProjVcNoTextBox.Text = CStr(New Random().Next(100000, 999999999))
        dash.viewpurchasebtn.PerformClick()
        Dim vt = Global.DordaFen.My.MyProject.Forms.ViewTransactions
        Pump(5, Function() Not vt.Timer1.Enabled)
        Assert.Equal(0, vt.TransactionsTBLDataGridView.RowCount)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vt.TransactionsTBLDataGridView, {EventArgs.Empty})
        Pump(0.5)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is MainTransaction2)
        Assert.Empty(Errors)
        vt.Close()
        dash.Close()
    End Sub

    ' G4: a Sales voucher saved through the voucher screen, then Accounts > Trial Balance New (Beta)
    ' for that day and branch: choosing Trial Balance totals each ledger's postings of the period
    ' into its debit, credit and balance.
    <Fact>
    Public Sub G4_TrialBalanceNewTotalsTheLedgerOfASavedSale()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 5)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher, item, 2)
        voucher.PartyMain.Text = party
        SaveVoucher(voucher)
        voucher.Close()
        Pump(0.5)
        Dim posted = VTable("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @p0 AND LedBranch = @p1", party, Branch).Rows(0)
        Assert.Equal(200D, CDec(posted(0)))
        Dim main = Global.DordaFen.My.MyProject.Forms.MdiMainFrm
        Messages.Clear()
        main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
        Dim tb = Global.DordaFen.My.MyProject.Forms.FinanceReportFrm
        Pump(1)
        tb.StartDate.Value = Date.Today
        tb.EndDate.Value = Date.Today
        tb.BranchCombo.Text = Branch
        tb.pvtemplatescmb.Text = "Standard"
        tb.TbRadio.Checked = True
        Pump(2)
        Assert.Equal("Trial Balance", tb.pvtittle.Text)
        Dim ledger = tb.DordaFenDBDataSet.LedgerHeadTbl.Single(Function(r) r.LedName = party)
        Assert.Equal(200D, CDec(ledger("TotalDebit")))
        Assert.Equal(CDec(posted(1)), CDec(ledger("TotalCredit")))
        Assert.Equal(200D - CDec(posted(1)), CDec(ledger("LedStatementBalance")))
        Assert.Empty(Messages)
        tb.Close()
    End Sub
End Class
