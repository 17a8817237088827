' Branch, stock and report screens under Mono, each run from its menu
' with two records.
Public Class MonoStockTests
    Inherits ReportsData

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' A second branch with its company row as NewBranch writes it (no logo); returns its name.
    Private Shared Function NewBranchRow() As String
        Dim name = "BR" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Exec("INSERT INTO BranchHeadTbl (BranchName, BranchBackColor, BranchIsEnable) VALUES (@b, 'Khaki', 'Enable')", "@b", name)
        Exec("INSERT INTO CompanyTBL (ComBranch, ComName, ComTaxNo, ComAddress, ComCountry, ComState, ComCurrencyMode, ComTaxType, ComMajorCur, ComMinorCur, ComSymbol, ComDesimalPls, ComFinancialYearStart, ComFinancialYearEnd, ComStockCalculationMode, ComBatchWiseCosting, ComTransactionQRcode, DutyAndTaxesPosting, CompContactNo, CompEmail, CompLocation) " &
             "VALUES (@b, @n, '', 'Old Road 1', 'Bangladesh', 'Dhaka', 'International', 'VAT', 'Taka', 'Poisha', 'Tk', 'n2', '2026-01-01', '2026-12-31', 'By Item Cost', 'Disable', 'Disable', 'Disable', '', '', '')", "@b", name, "@n", "Co " & name)
        Return name
    End Function

    ' B11: Head Creation > Branch Head lists every branch; Edit opens the chosen one with its values;
    ' New refuses the id of a branch that exists.
    <Fact>
    Public Sub B11_BranchListOpensTheChosenBranchAndRefusesAnExistingId()
        Dim other = NewBranchRow()
        Dim main = OpenMain()
        main.BranchHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim rows = Forms.BranchesFrm.CompanyTBLDataGridView.Rows.Cast(Of DataGridViewRow)()
        Assert.Contains(rows, Function(r) CStr(r.Cells(0).Value) = Branch)
        Forms.BranchesFrm.CompanyTBLDataGridView.CurrentCell = rows.Single(Function(r) CStr(r.Cells(0).Value) = other).Cells(0)
        Forms.BranchesFrm.EditBtn.PerformClick()
        Pump(1)
        Dim edit = Forms.EditBranch
        Assert.Equal("Co " & other, edit.CompanyNameTXT.Text)
        Assert.Equal("Old Road 1", edit.TextBox7.Text)
        edit.Close()
        main.BranchHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Forms.BranchesFrm.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Forms.NewBranch
        frm.BranchIDTXT.Text = other
        Assert.False(frm.SaveBtn2.Enabled)
        ' A typed bracket is stripped, as the id keeps no symbols; the id is still refused.
        frm.BranchIDTXT.Text = "[" & other
        Assert.False(frm.SaveBtn2.Enabled)
        frm.Close()
        Assert.Empty(Errors)
    End Sub

    ' F13: Reports > Inventory Value Report opens (the company has no logo) and values two items of
    ' the branch: 5 in at 50 less 2 out at 20, and 3 in at 12.
    <Fact>
    Public Sub F13_InventoryValueReportValuesTheBranchItems()
        Dim a = NewItem(10, 15), b = NewItem(4, 6)
        For Each l In {Tuple.Create(a, "Purchase", 5D, 0D, 50D), Tuple.Create(a, "Sales", 0D, 2D, 20D), Tuple.Create(b, "Purchase", 3D, 0D, 12D)}
            VExec("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MParty, MMop, MItemName, MItemCode, MCategory, MStkLocation, MQty, MQtyIN, MQtyOUT, MTotalCost, MDate) " &
                  "SELECT @p1, @p1, 0, @p0, 'Cash', 'Cash', ItemName, ItemCode, ItemCategory, '<Default>', @p2 + @p3, @p2, @p3, @p4, @p5 FROM ItemHeadTbl WHERE ItemName = @p6", Branch, l.Item2, l.Item3, l.Item4, l.Item5, Date.Today, l.Item1)
        Next
        Dim main = OpenMain()
        main.InventoryValueReportForAuditToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.InventoryValueReport
        Assert.True(frm.Visible)
        frm.BranchCmb.SelectedIndex = frm.BranchCmb.FindStringExact(Branch)
        frm.CurrentPeriodFromPic.Value = Date.Today.AddDays(-1)
        frm.CurrentPeriodToPic.Value = Date.Today
        frm.LoadReportBtn.PerformClick()
        Dim item = Function(name As String) frm.DordaFenDBDataSet.ItemHeadTbl.Select("ItemName = '" & name & "'").Single()
        Pump(10, Function() Not item(b).IsNull("TotalValue"))
        Assert.Equal(3D, CDec(item(a)("TotalQty")))
        Assert.Equal(30D, CDec(item(a)("TotalValue")))
        Assert.Equal(12D, CDec(item(b)("TotalValue")))
        frm.Close()
    End Sub

    ' F14: Reports > Inventory Reconciliation shows each line's Value In and Value Out.
    <Fact>
    Public Sub F14_ReconciliationShowsEachLinesValues()
        Dim item = Unique("F14 Item")
        AddBill("Purchase", "Purchase", Unique("F14 Supplier"), item, Date.Today, 5D, 10D, 0D, 10D)
        AddBill("Sales", "Sales", Unique("F14 Customer"), item, Date.Today, 2D, 15D, 0D, 10D)
        Dim main = OpenMain()
        main.InventoryReconciliationToolStripMenuItem.PerformClick()
        Pump(2)
        Dim frm = Forms.Inventory_Reconciliation
        Dim lines = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("MItemName")) = item).
            ToDictionary(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("MVoucherType")), Function(r) Tuple.Create(r.Cells(frm.InValue.Index).Value, r.Cells(frm.OutValue.Index).Value))
        Assert.Equal(Tuple.Create(CObj(50D), CObj(0D)), lines("Purchase"))
        Assert.Equal(Tuple.Create(CObj(0D), CObj(20D)), lines("Sales"))
        frm.Close()
    End Sub

    ' D5: Transactions > Stock Transfer: the destination branch is picked from the voucher's list and
    ' the transfer goes in at that branch.
    <Fact>
    Public Sub D5_StockTransferTakesTheBranchPickedFromTheList()
        Dim other = NewBranchRow()
        Dim a = NewItem(4, 6), b = NewItem(5, 7)
        StockIn(a, 10) : StockIn(b, 10)
        Dim frm = OpenVoucher(Function(m) m.StockTransferToolStripMenuItem, "Stock Transfer")
        frm.DestBranchCmb.SelectedIndex = frm.DestBranchCmb.FindStringExact(other)
        Assert.Equal(other, frm.DestBranchCmb.Text)
        AddLine(frm, a, 2)
        AddLine(frm, b, 3)
        SaveVoucher(frm)
        Assert.Equal(5D, CDec(Scalar("SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @b AND MItemName IN (@i, @j)", "@b", other, "@i", a, "@j", b)))
        frm.Close()
    End Sub

    ' C18: a sales line's Alt+B and Alt+L lookups show the item's stock per branch and per location.
    <Fact>
    Public Sub C18_BranchAndLocationStockShowTheItemsStock()
        Dim other = NewBranchRow()
        Dim item = NewItem(5, 9)
        StockIn(item, 8)
        VExec("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MItemName, MItemCode, MStkLocation, MQty, MQtyIN, MQtyOUT, MDate) SELECT 'Opening Stock', 'Opening Stock', 0, @p0, ItemName, ItemCode, '<Default>', 4, 4, 0, @p2 FROM ItemHeadTbl WHERE ItemName = @p1", other, item, Date.Today)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(frm, item, 1)
        frm.BranchStockBtn.PerformClick()
        Pump(1)
        Dim stock = Function(g As DataGridView, name As String) CDec(g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = name).Cells(1).Value)
        Assert.Equal(8D, stock(Forms.BranchStockFrm.BranchHeadTblDataGridView, Branch))
        Assert.Equal(4D, stock(Forms.BranchStockFrm.BranchHeadTblDataGridView, other))
        Forms.BranchStockFrm.Close()
        frm.LocationStockBtn.PerformClick()
        Pump(1)
        Assert.Equal(8D, stock(Forms.LocationStockFrm.StockLocationHeadDataGridView, "<Default>"))
        Forms.LocationStockFrm.Close()
        frm.Close()
    End Sub

    ' C19: the item list's Location Stock opens while a sales voucher with no lines is open.
    <Fact>
    Public Sub C19_LocationStockOpensBesideAVoucherWithNoLines()
        Dim item = NewItem(5, 9)
        OpenMain().ItemHeadToolStripMenuItem.PerformClick()
        Dim list = Forms.ProductListFrm
        Pump(3, Function() list.Visible)
        list.ItemSearchModeComboBox.Text = "Item Name Search"
        list.SearchText2.Text = item
        Pump(2, Function() list.ItemHeadTblDataGridView.Rows.Count = 1)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        list.LocationStockBtn.PerformClick()
        Pump(1)
        Assert.Empty(Errors)
        Assert.Contains(Forms.LocationStockFrm.StockLocationHeadDataGridView.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = "<Default>")
        Forms.LocationStockFrm.Close()
        list.Close()
        frm.Close()
    End Sub

    ' L5: Accounts Summary's "Copy Template" copies the chosen report template under a new name;
    ' "ReDesign" of the copy makes its .rdl and reaches the outside designer's start (no designer
    ' here: the start fails), and "Refresh" copies the .rdl back to the .rdlc.
    <Fact>
    Public Sub L5_CopyTemplateCopiesTheReportTemplate()
        Dim main = OpenMain()
        Dim name = Unique("L5 Summary")
        Dim target = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(TemplateCopyFrm).Assembly.Location), "Templates", "Reports", "AccountsSummary", name & ".rdlc")
        Dim designed = IO.Path.ChangeExtension(target, ".rdl")
        Try
            main.AccountsSummaryToolStripMenuItem.PerformClick()
            Pump(1)
            Forms.AccountsSummaryFrm.ComboBox2.Text = "Standard"
            Forms.AccountsSummaryFrm.CopyTemplateToolStripMenuItem.PerformClick()
            Pump(0.5)
            Forms.TemplateCopyFrm.newnametxt.Text = name
            Forms.TemplateCopyFrm.SaveAndNew.PerformClick()
            Pump(0.5)
            Assert.Contains("Successfully Copied", Messages)
            Assert.True(IO.File.Exists(target))
            main.AccountsSummaryToolStripMenuItem.PerformClick()
            Pump(1)
            Dim frm = Forms.AccountsSummaryFrm
            frm.ComboBox2.Text = name
            Assert.Throws(Of ComponentModel.Win32Exception)(Sub() frm.ReDesignTemplateToolStripMenuItem.PerformClick())
            Assert.Equal({True, False}, {IO.File.Exists(designed), IO.File.Exists(target)})
            frm.RefreshTemplateToolStripMenuItem.PerformClick()
            Assert.Equal({False, True}, {IO.File.Exists(designed), IO.File.Exists(target)})
            frm.Close()
        Finally
            IO.File.Delete(target)
            IO.File.Delete(designed)
        End Try
    End Sub

    ' J12: a ledger's Attach Documents copies the picked file into the ledger's document folder and
    ' lists it; a second file is listed beside it.
    <Fact>
    Public Sub J12_AttachCopiesTheFileIntoTheDocumentFolder()
        Dim docs = IO.Path.Combine(IO.Path.GetTempPath(), Unique("J12").Replace(" ", ""))
        Dim main = OpenMain()
        main.PathTxt.Text = docs
        Dim ledger = NewParty("Employee")
        main.EmployeesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Forms.LedgerHead
        list.LedgerHeadTblDataGridView.CurrentCell = list.LedgerHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = ledger).Cells(0)
        list.Button7.PerformClick()
        Pump(0.5)
        Dim attach = Forms.AttachDocFrm
        For Each file In {"quote.pdf", "site.jpg"}
            Dim picked = IO.Path.Combine(IO.Path.GetTempPath(), file)
            IO.File.WriteAllText(picked, file)
            Using AnswerOpenDialog(picked)
                attach.Button3.PerformClick()
            End Using
            Pump(0.5)
        Next
        Assert.True(IO.File.Exists(IO.Path.Combine(docs, Branch, "Ledgers", ledger, "quote.pdf")))
        Assert.Equal({"quote.pdf", "site.jpg"}, attach.ListBox1.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray())
        attach.Close()
        list.Close()
        main.PathTxt.Text = ""
    End Sub

    ' Answers the next open-file dialog (Mono's own dialog form) with the given path, as a user types
    ' it into the file name box and clicks Open.
    Private Shared Function AnswerOpenDialog(path As String) As Timer
        Dim t As New Timer() With {.Interval = 200}
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim owner = f.GetType().GetFields(flags).Select(Function(x) x.GetValue(f)).OfType(Of OpenFileDialog)().FirstOrDefault()
                                   If owner Is Nothing Then Continue For
                                   t.Stop()
                                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = path
                                   DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
End Class
