' Jobs that run through forms opened from another screen: each is opened as its caller opens it
' (the caller's menu item or button), does its one thing, and the result is read back.
Public Class FormsFromCallersTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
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

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' The main window after login, with the Sales voucher its classic home opens closed again.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        For Each voucher In Application.OpenForms.OfType(Of MainTransaction2)().ToList()
            voucher.Close()
        Next
        If Not main.Visible Then main.Show()
        Pump(0.5)
        Return main
    End Function

    ' Runs the action once a form of this type is shown (for modal dialogs, whose ShowDialog
    ' blocks the click that opened them), then closes it if the action left it open.
    Private Shared Sub WhenShown(Of T As Form)(action As Action(Of T))
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If frm Is Nothing Then Return
                                   timer.Stop()
                                   action(frm)
                                   If frm.Visible Then frm.Close()
                               End Sub
        timer.Start()
    End Sub

    ' An item with the given code (also its name and barcode).
    Private Shared Sub AddItem(code As String, Optional manufacturer As String = "<Default>")
        Scalar("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemBatchStatus, ItemSection, ItemDescription) " &
               "VALUES (@p0, @p0, @p0, @p0, 'GOODS', 'Nos', 'Conversion Disabled', '<Default>', @p1, '<Default>', '<Default>', 10, 12, 11, 13, 'Enabled', '', '')", code, manufacturer)
    End Sub

    ' Inventory > Items Query: a part of an item's code, searched by code, lists that item.
    <Fact>
    Public Sub ItemSearchFrm_ListsItemFoundByCode()
        Dim code = Unique("ISF")
        AddItem(code)
        Dim main = OpenMain()
        main.ItemsQureyToolStripMenuItem.PerformClick()
        Dim frm = Forms.ItemSearchFrm
        Assert.True(Pump(3, Function() frm.Visible))
        frm.ItemSearchModeComboBox.Text = "Item Code Search"
        frm.SearchText2.Text = code.Substring(2)
        Pump(0.3)
        Assert.Equal(1, frm.ItemHeadTblBindingSource.Count)
        Assert.Equal(code, frm.ItemHeadTblDataGridView.Rows(0).Cells(0).Value)
        frm.Close()
    End Sub

    ' Stock Value, ">>" of Purchase: the purchase vouchers of the period are listed with their cost.
    <Fact>
    Public Sub StockValueDetailsFrm_ListsPurchasesOfPeriod()
        Dim party = Unique("SVD")
        Dim day = New Date(2026, 2, 11)
        Dim invNo = ReportsData.AddBill("Purchase", "Purchase", party, Unique("IT"), day, 3, 20, 0, 7)
        Dim main = OpenMain()
        Dim stock = Forms.StockValueFrm
        stock.MdiParent = main
        stock.Show()
        Pump(1)
        stock.DateTimePicker1.Value = day
        stock.DateTimePicker2.Value = day
        stock.Button16.PerformClick()
        Dim frm = Forms.StockValueDetailsFrm
        Pump(2, Function() frm.Visible AndAlso TypeOf frm.DataGridView1.DataSource Is DataTable)
        Dim rows = CType(frm.DataGridView1.DataSource, DataTable).Select("Party = '" & party & "'")
        Assert.Single(rows)
        Assert.Equal(invNo, CInt(rows(0)("No")))
        Assert.Equal(21D, CDec(rows(0)("Cost Value")))
        frm.Close()
        stock.Close()
    End Sub

    ' Head Creation > Manufacturer Head, Edit: the chosen manufacturer is renamed, and its items
    ' and voucher lines take the new name.
    <Fact>
    Public Sub EditManufacturer_RenamesManufacturerAndItsItems()
        Dim brand = Unique("Brand"), renamed = Unique("Brand")
        Scalar("INSERT INTO ManufacturerTbl (ManufacturerName) VALUES (@p0)", brand)
        Dim code = Unique("EMF")
        AddItem(code, brand)
        Dim main = OpenMain()
        main.ManufacturerHeadToolStripMenuItem.PerformClick()
        Dim list = Forms.ManufacturerList
        Assert.True(Pump(3, Function() list.Visible))
        Dim row = list.ManufacturerTblDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = brand)
        list.ManufacturerTblDataGridView.CurrentCell = row.Cells(0)
        list.EditBtn.PerformClick()
        Dim frm = Forms.EditManufacturer
        Assert.True(Pump(3, Function() frm.Visible))
        Assert.Equal(brand, frm.OldManufacturer.Text)
        frm.NewManufacturer.Text = renamed
        frm.SaveBtn.PerformClick()
        Assert.True(Pump(3, Function() Messages.Contains("Updated")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM ManufacturerTbl WHERE ManufacturerName = @p0", brand)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM ManufacturerTbl WHERE ManufacturerName = @p0", renamed)))
        Assert.Equal(renamed, Scalar("SELECT ItemManufacturer FROM ItemHeadTbl WHERE ItemCode = @p0", code))
        Assert.True(list.DordaFenDBDataSet.ManufacturerTbl.Any(Function(r) r.ManufacturerName = renamed))
        list.Close()
    End Sub

    ' Head Creation > Batch Head, Edit: the chosen batch of an item takes a new code and retail
    ' price, keeping its expiry; the voucher lines of the batch take the new code.
    <Fact>
    Public Sub EditBatch2_ChangesBatchCodeAndPrice()
        Dim code = Unique("EB2"), batch = Unique("B"), renamed = Unique("B")
        AddItem(code)
        Scalar("INSERT INTO BatchHead (BatchCode, BatchItemCode, BatchItemName, BatchPackingDate, BatchExpiry, BatchCost, BatchRetail, BatchWholsale, BatchMRP, BatchLastCost, BatchLandingCost) VALUES (@p0, @p1, @p1, @p2, @p3, 10, 12, 11, 13, 10, 10)",
               batch, code, New Date(2026, 1, 5), New Date(2027, 5, 31))
        ReportsData.AddBill("Purchase", "Purchase", Unique("EB2 Supplier"), code, New Date(2026, 1, 6), 4, 10, 0, 10, batch:=batch, expiry:=New Date(2027, 5, 31))
        Dim main = OpenMain()
        main.BatchHeadToolStripMenuItem.PerformClick()
        Dim list = Forms.BatchList
        Assert.True(Pump(3, Function() list.Visible))
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        Assert.Equal(1, list.ItemHeadTblBindingSource.Count)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        Assert.True(Pump(3, Function() list.BatchHeadBindingSource.Count = 1))
        list.BatchHeadDataGridView.CurrentCell = list.BatchHeadDataGridView.Rows(0).Cells(0)
        list.EditBtn.PerformClick()
        Dim frm = Forms.EditBatch2
        Assert.True(Pump(3, Function() frm.Visible))
        Assert.Equal(batch, frm.oldbatch.Text)
        frm.BatchTxt.Text = renamed
        frm.BatchRetail.Text = "15"
        frm.SaveAndClose.PerformClick()
        Assert.True(Pump(3, Function() Not frm.Visible))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM BatchHead WHERE BatchCode = @p0", batch)))
        Assert.Equal(15D, CDec(Scalar("SELECT BatchRetail FROM BatchHead WHERE BatchCode = @p0", renamed)))
        Assert.Equal(New Date(2027, 5, 31), CDate(Scalar("SELECT BatchExpiry FROM BatchHead WHERE BatchCode = @p0", renamed)).Date)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TransactionsTBL WHERE MBatchCode = @p0 AND MItemCode = @p1", renamed, code)))
        Assert.Equal(New Date(2027, 5, 31), CDate(Scalar("SELECT MBatchExpiry FROM TransactionsTBL WHERE MBatchCode = @p0", renamed)).Date)
        If Forms.MsgForm.Visible Then Forms.MsgForm.Close()
        list.Close()
    End Sub

    ' Stock Report > Import Templates From File: the chosen .rdl file is copied into the stock
    ' report's template folder, and the report lists it when opened again.
    <Fact>
    Public Sub TemplateImportFrm_ImportsStockReportTemplate()
        Dim name = Unique("Tpl")
        Dim source = IO.Path.Combine(IO.Path.GetTempPath(), name & ".rdl")
        IO.File.WriteAllText(source, "<Report/>")
        Dim target = IO.Path.Combine(Windows.Forms.Application.StartupPath, "Templates", "Reports", "StockReport", name & ".rdlc")
        Try
            Dim main = OpenMain()
            main.StockReportToolStripMenuItem.PerformClick()
            Dim report = Forms.StockRptFrm
            Assert.True(Pump(3, Function() report.Visible))
            report.ImportTemplatesFromFileToolStripMenuItem.PerformClick()
            Dim frm = Forms.TemplateImportFrm
            Assert.True(Pump(3, Function() frm.Visible AndAlso Not report.Visible))
            Assert.Equal("StockReport", frm.linkhead.Text)
            frm.FileTxt.Text = source
            frm.ImportBtn.PerformClick()
            Assert.True(Pump(3, Function() Not frm.Visible))
            Assert.Equal("<Report/>", IO.File.ReadAllText(target))
            main.StockReportToolStripMenuItem.PerformClick()
            report = Forms.StockRptFrm
            Assert.True(Pump(3, Function() report.Visible))
            Assert.Contains(name, report.TemplateCmb.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
            report.Close()
            If Forms.MsgForm.Visible Then Forms.MsgForm.Close()
        Finally
            IO.File.Delete(source)
            If IO.File.Exists(target) Then IO.File.Delete(target)
        End Try
    End Sub

    ' Accounts > Financial Status Dashboard: each ledger type shows the debit, credit and balance
    ' of its ledgers' postings, and choosing the type lists its ledgers.
    <Fact>
    Public Sub AccountsDashBoardFrm_ShowsLedgerTypeTotals()
        Dim ledgerType = Unique("Type"), ledger = Unique("Led")
        Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus) VALUES (@p0, @p1, 'Sundry Debtors', '', 'Active', '')", ledger, ledgerType)
        For Each amounts In {({100D, 0D}), ({0D, 30D})}
            Scalar("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr) VALUES ('Journal', 'Journal', @p0, @p1, '1', 1, @p2, @p3, @p4)", Branch, Date.Today.AddDays(-1), ledger, amounts(0), amounts(1))
        Next
        Dim main = OpenMain()
        main.FinancialStatusDashboardToolStripMenuItem.PerformClick()
        Dim frm = Forms.AccountsDashBoardFrm
        Assert.True(Pump(3, Function() frm.Visible AndAlso frm.TypeGrid.Rows.Count > 0))
        Dim typeRow = frm.TypeGrid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("LedgerType").Value) = ledgerType)
        Assert.Equal(100D, CDec(typeRow.Cells("Debit").Value))
        Assert.Equal(30D, CDec(typeRow.Cells("Credit").Value))
        Assert.Equal(70D, CDec(typeRow.Cells("Balance").Value))
        frm.TypeGrid.CurrentCell = typeRow.Cells(0)
        Pump(0.3)
        Dim ledgers = CType(frm.LedgerGrid.DataSource, DataView)
        Assert.Equal(1, ledgers.Count)
        Assert.Equal(ledger, CStr(ledgers(0)("Ledger")))
        Assert.Equal(70D, CDec(ledgers(0)("Balance")))
        frm.Close()
    End Sub

    ' Accounts > Budget And Controlling, Print: the chosen budget's heading and its ledgers with a
    ' total line are shown in the print dialog.
    <Fact>
    Public Sub BudgetPrintFrm_ShowsBudgetLedgersWithTotal()
        Dim budget = Unique("Bud")
        Scalar("INSERT INTO BudgetMain (BudgetName, BudgetDescription, BudgetStartDT, BudgetEndDT, BudgetAmt, BudgetConsumedAmt, BudgetBalAmt, BudMainBranch) VALUES (@p0, 'Office costs', '2026-01-01', '2026-12-31', 500, 120, 380, @p1)", budget, Branch)
        For Each line In {({"Rent", 300D, 100D}), ({"Power", 200D, 20D})}
            Scalar("INSERT INTO BudgetAssign (BudgetAssignName, BudgetAssiLedger, BudgetAssiAssignedAmt, BudgetAssiConsumendAmt, BudgetAssiBalanceAmt, BudAssignBranch) VALUES (@p0, @p1, @p2, @p3, @p2 - @p3, @p4)", budget, line(0), line(1), line(2), Branch)
        Next
        Dim main = OpenMain()
        main.BudgetAndControllingToolStripMenuItem.PerformClick()
        Dim assign = Forms.BudgetAssign
        Assert.True(Pump(3, Function() assign.Visible))
        Dim row = assign.BudgetMainDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = budget)
        assign.BudgetMainDataGridView.CurrentCell = row.Cells(0)
        Pump(0.3)
        Dim heading As String = Nothing, lines As DataTable = Nothing
        WhenShown(Of BudgetPrintFrm)(Sub(f)
                                         heading = f.HeadingLbl.Text
                                         lines = CType(f.BudgetGrid.DataSource, DataTable)
                                         f.CloseBtn.PerformClick()
                                     End Sub)
        assign.PrintBtn.PerformClick()
        Assert.StartsWith("Office costs   Period: 01/01/2026 - 31/12/2026", heading)
        Assert.Equal({"Rent", "Power", "Total"}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Ledger"))).ToArray())
        Assert.Equal(500D, CDec(lines.Rows(2)("Assigned")))
        Assert.Equal(120D, CDec(lines.Rows(2)("Consumed")))
        Assert.Equal(380D, CDec(lines.Rows(2)("Balance")))
        assign.Close()
    End Sub

    ' Sales voucher, Narration button: the text written in the description box goes back to the
    ' voucher's narration.
    <Fact>
    Public Sub DescriptionsFrm_HandsNarrationBackToVoucher()
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            frm.NarrationTxt.Text = "Old note"
            frm.NarrationBtn.PerformClick()
            Dim desc = Forms.DescriptionsFrm
            Assert.True(Pump(3, Function() desc.Visible))
            Assert.Equal("Old note", desc.TextBox1.Text)
            Dim note = Unique("Deliver to gate ")
            desc.TextBox1.Text = note
            desc.OkBtn.PerformClick()
            Assert.True(Pump(3, Function() Not desc.Visible))
            Assert.Equal(note, frm.NarrationTxt.Text)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' Sales voucher, Alt+V on a line: the alternatives stored for the line's item are listed with
    ' their sales rate, and listed anew for the next line's item.
    <Fact>
    Public Sub ViewAlternatives_ListsAlternativesOfLineItem()
        Dim master = NewItem(40, 100), other = NewItem(30, 90), plain = NewItem(5, 9)
        Dim masterCode = CStr(Scalar("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", master))
        Dim otherCode = CStr(Scalar("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", other))
        Scalar("INSERT INTO AlternativeItems (AlMasterItemCode, AlItemCode, AlItemName) VALUES (@p0, @p1, @p2)", masterCode, otherCode, other)
        StockIn(master, 5)
        StockIn(plain, 5)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            ' On the empty bill there is no line to list alternatives for.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(Keys.Alt Or Keys.V)})
            AddLine(frm, master, 1)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(Keys.Alt Or Keys.V)})
            Dim alt = Forms.ViewAlternatives
            Assert.True(Pump(3, Function() alt.Visible))
            Assert.Equal(masterCode, alt.ittemcode.Text)
            Dim rows = CType(alt.AlternativesGrid.DataSource, DataTable).Rows
            Assert.Equal(1, rows.Count)
            Assert.Equal(otherCode, CStr(rows(0)("Item Code")))
            Assert.Equal(other, CStr(rows(0)("Item Name")))
            Assert.Equal(90D, CDec(rows(0)("Sales Rate")))
            ' With the list still open, Alt+V on a line of an item without alternatives empties it.
            AddLine(frm, plain, 1)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(Keys.Alt Or Keys.V)})
            Pump(0.3)
            Assert.Equal(plain, alt.itemname.Text)
            Assert.Empty(CType(alt.AlternativesGrid.DataSource, DataTable).Rows)
            alt.CloseBtn.PerformClick()
        Finally
            frm.Close()
            Pump(0.5)
        End Try
    End Sub
End Class
