' Area I (restaurant): KOT orders taken on 002's order screen with 001's take-away and billing
' pieces, and billed into a POS voucher, driven through the program's own forms.
Public Class KotTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' A take-away counter (a KOT section head, as KOT_OrderSectionFrm saves it) for the branch; returns its SN.
    Private Shared Function NewTakeawayCounter(name As String) As Integer
        VExec("INSERT INTO KOT_OrderSectionHead (OrderType, Location, Idendifier, PriceList, Branch, Employee, Status) VALUES ('TAKEAWAY', 'Counter', @p0, 'Retail Price', @p1, '', 'Vacant')", name, Branch)
        Return CInt(VTable("SELECT SN FROM KOT_OrderSectionHead WHERE Idendifier = @p0", name).Rows(0)(0))
    End Function

    ' An item of its own menu category (so its button is among the category's first buttons); returns the item name.
    Private Shared Function NewMenuItem(sale As Decimal, category As String) As String
        Dim item = NewItem(sale / 2, sale)
        VExec("UPDATE ItemHeadTbl SET ItemCategory = @p1 WHERE ItemName = @p0", item, category)
        VExec("INSERT INTO CategoryHead (CategoryName, CategoryDefTaxClass, CategorySection, CategorySort, IsEnable) VALUES (@p0, 'Standard', '', 0, 'Enable')", category)
        Return item
    End Function

    Private Shared Function ItemCode(item As String) As String
        Return CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", item).Rows(0)(0))
    End Function

    ' From the home tab (its tab header clicked), clicks the take-away button and then the counter's
    ' button, as the cashier picks the counter.
    Private Shared Sub PickCounter(kot As KOT_OrderTaking, sn As Integer)
        kot.TabControl1.SelectedTab = kot.HomeTab
        Pump(0.3)
        kot.takeawaybtn.PerformClick()
        Pump(0.5)
        kot.TakeawayFlowLayoutPanel.Controls.OfType(Of Button)().First(Function(b) CStr(b.Tag) = CStr(sn)).PerformClick()
        Pump(0.5)
    End Sub

    ' I5, I6: a take-away order is taken on the KOT screen (category, item button, waiter,
    ' Start Order), then billed from the same counter into the open POS voucher and saved.
    <Fact>
    Public Sub TakeawayOrderIsTakenAndBilledInPos()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim category = "Menu " & suffix
        Dim item = NewMenuItem(12, category)
        StockIn(item, 5)
        Dim waiter = NewParty("Employee")
        Dim sn = NewTakeawayCounter("TA " & suffix)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim main = MainWindow.Open()
        Dim kot As KOT_OrderTaking = Nothing
        Try
            CatchMessages()
            main.ItemsearchToolStripMenuItem.PerformClick()
            Pump(1)
            kot = Forms.KOT_OrderTaking
            Assert.True(kot.Visible)
            PickCounter(kot, sn)
            Assert.Same(kot.OrderingTab, kot.TabControl2.SelectedTab)

            Dim cat = kot.CategoryHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = category)
            kot.CategoryHeadDataGridView.CurrentCell = cat.Cells(0)
            Pump(0.3)
            kot.FlowLayoutPanel2.Controls.OfType(Of Button)().First(Function(b) b.Name = ItemCode(item)).PerformClick()
            Pump(0.3)
            Assert.Equal(1, kot.KOT_ItemsDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            kot.EmployeeComboBox.SelectedIndex = kot.EmployeeComboBox.FindStringExact(waiter)
            kot.OrderStartBtn.PerformClick()
            Pump(1)

            Dim order = VTable("SELECT OrderNo, OrderType, Waiter, OrderStatus FROM KOT_OrdersV2 WHERE OrderMainNo = @p0", CStr(sn))
            Assert.Equal(1, order.Rows.Count)
            Assert.Equal("TAKEAWAY", CStr(order.Rows(0)("OrderType")))
            Assert.Equal(waiter, CStr(order.Rows(0)("Waiter")))
            Dim lines = VTable("SELECT ItemName, Qty, Rate, Total, Status, OrderNo FROM KOT_Items WHERE OrderMainNo = @p0", CStr(sn))
            Assert.Equal(1, lines.Rows.Count)
            Assert.Equal(item, CStr(lines.Rows(0)("ItemName")))
            Assert.Equal(12D, CDec(lines.Rows(0)("Rate")))
            Assert.Equal(12D, CDec(lines.Rows(0)("Total")))
            Assert.Equal("Serving", CStr(lines.Rows(0)("Status")))
            Assert.Equal(CStr(order.Rows(0)("OrderNo")), CStr(lines.Rows(0)("OrderNo")))
            Assert.Equal("Serving", CStr(VTable("SELECT Status FROM KOT_OrderSectionHead WHERE SN = @p0", sn).Rows(0)(0)))

            ' Billing: the counter now has an open order; Bill takes its items into the POS voucher.
            PickCounter(kot, sn)
            Assert.Same(kot.GetStartTab, kot.TabControl2.SelectedTab)
            kot.KOT_OrdersV2DataGridView.CurrentCell = kot.KOT_OrdersV2DataGridView.Rows(0).Cells(1)
            Pump(0.3)
            Assert.True(kot.BilltoSelectedBtn.Visible)
            Assert.Equal("12.000", kot.Total2LBL.Text)
            kot.BilltoSelectedBtn.PerformClick()
            Pump(3, Function() Not kot.Visible AndAlso frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells(15).Value) = item))
            Pump(1)
            Dim line = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(15).Value) = item)
            Assert.Equal(1D, CDec(line.Cells(28).Value))
            Assert.Equal(12D, CDec(line.Cells(31).Value))
            Assert.Equal(CStr(order.Rows(0)("OrderNo")), frm.OrderIDTxt.Text)
            SaveVoucher(frm)
            Dim saved = VTable("SELECT MQty, MRate, MInvNo FROM TransactionsTBL WHERE MItemName = @p0 AND MVoucherName = 'POS' AND MBranch = @p1", item, Branch)
            Assert.Equal(1, saved.Rows.Count)
            Assert.Equal(12D, CDec(saved.Rows(0)("MRate")))
            Assert.Empty(Errors)
        Finally
            If kot IsNot Nothing AndAlso kot.Visible Then kot.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' I5, I6: a take-away order whose customer, mobile, address and reference are empty (NULL) in
    ' the database is billed in the afternoon: billing goes through and the voucher line keeps the
    ' 24-hour time.
    <Fact>
    Public Sub TakeawayOrderWithEmptyFieldsIsBilledWithItsTime()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim category = "Menu " & suffix
        Dim item = NewMenuItem(7, category)
        Dim waiter = NewParty("Employee")
        Dim sn = NewTakeawayCounter("TN " & suffix)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim main = MainWindow.Open()
        Dim kot As KOT_OrderTaking = Nothing
        Try
            CatchMessages()
            main.ItemsearchToolStripMenuItem.PerformClick()
            Pump(1)
            kot = Forms.KOT_OrderTaking
            PickCounter(kot, sn)
            kot.CategoryHeadDataGridView.CurrentCell = kot.CategoryHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = category).Cells(0)
            Pump(0.3)
            kot.FlowLayoutPanel2.Controls.OfType(Of Button)().First(Function(b) b.Name = ItemCode(item)).PerformClick()
            Pump(0.3)
            kot.EmployeeComboBox.SelectedIndex = kot.EmployeeComboBox.FindStringExact(waiter)
            kot.OrderStartBtn.PerformClick()
            Pump(1)
            VExec("UPDATE KOT_OrdersV2 SET Customer = NULL, MobileNo = NULL, DeliveryAddress = NULL, ReferenceNo = NULL WHERE OrderMainNo = @p0", CStr(sn))

            PickCounter(kot, sn)
            kot.KOT_OrdersV2DataGridView.CurrentCell = kot.KOT_OrdersV2DataGridView.Rows(0).Cells(1)
            Pump(0.3)
            frm.TimePicMain.Value = Date.Today.AddHours(14.5)
            kot.BilltoSelectedBtn.PerformClick()
            Pump(3, Function() kot.IsDisposed AndAlso frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells(15).Value) = item))
            Dim line = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(15).Value) = item)
            Assert.Equal(7D, CDec(line.Cells(31).Value))
            Assert.Equal(New TimeSpan(14, 30, 0), CType(line.Cells(8).Value, TimeSpan))
            Assert.Equal("", frm.PartyMOB.Text)
            Assert.Empty(Errors)
        Finally
            If kot IsNot Nothing AndAlso kot.Visible Then kot.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' I5: an item with no sales VAT percentage (NULL) is added to a take-away order with its price
    ' as the line total, and the order saves the line with a VAT percentage of 0.
    <Fact>
    Public Sub ItemWithoutVatPercentageIsTakenOnAnOrder()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim category = "Menu " & suffix
        Dim item = NewMenuItem(8, category)
        VExec("UPDATE ItemHeadTbl SET ItemSalesVatPer = NULL WHERE ItemName = @p0", item)
        Dim waiter = NewParty("Employee")
        Dim sn = NewTakeawayCounter("TV " & suffix)
        Dim main = MainWindow.Open()
        CatchMessages()
        main.ItemsearchToolStripMenuItem.PerformClick()
        Pump(1)
        Dim kot = Forms.KOT_OrderTaking
        Try
            PickCounter(kot, sn)
            kot.CategoryHeadDataGridView.CurrentCell = kot.CategoryHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = category).Cells(0)
            Pump(0.3)
            kot.FlowLayoutPanel2.Controls.OfType(Of Button)().First(Function(b) b.Name = ItemCode(item)).PerformClick()
            Pump(0.3)
            Assert.Equal("8.000", kot.TotalAmtLBL.Text)
            kot.EmployeeComboBox.SelectedIndex = kot.EmployeeComboBox.FindStringExact(waiter)
            kot.OrderStartBtn.PerformClick()
            Pump(1)
            Dim lines = VTable("SELECT Total, VatPercentage FROM KOT_Items WHERE OrderMainNo = @p0", CStr(sn))
            Assert.Equal(1, lines.Rows.Count)
            Assert.Equal(8D, CDec(lines.Rows(0)("Total")))
            Assert.Equal(0D, CDec(lines.Rows(0)("VatPercentage")))
            Assert.Empty(Errors)
        Finally
            If kot.Visible Then kot.Close()
            Pump(0.3)
        End Try
    End Sub

    ' I5, I7: a take-away order of two items saves just those two lines and makes the kitchen ticket
    ' of their section; the next counter's order saves only its own item.
    <Fact>
    Public Sub TwoItemOrderSavesItsLinesAndMakesTheKitchenTicket()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim category = "Menu " & suffix, kitchen = "Grill " & suffix
        Dim items = {NewMenuItem(12, category), NewItem(3, 5)}
        VExec("UPDATE ItemHeadTbl SET ItemCategory = @p1, ItemSection = @p2 WHERE ItemName IN (@p0, @p3)", items(0), category, kitchen, items(1))
        VExec("INSERT INTO SectionsTBL (SectionName) VALUES (@p0)", kitchen)
        Dim waiter = NewParty("Employee")
        Dim counters = {NewTakeawayCounter("TA " & suffix), NewTakeawayCounter("TB " & suffix)}
        Dim main = MainWindow.Open()
        CatchMessages()
        main.ItemsearchToolStripMenuItem.PerformClick()
        Pump(1)
        Dim kot = Forms.KOT_OrderTaking
        Try
            kot.Section1.SelectedIndex = kot.Section1.FindStringExact(kitchen)
            For Each sn In counters
                PickCounter(kot, sn)
                kot.CategoryHeadDataGridView.CurrentCell = kot.CategoryHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = category).Cells(0)
                Pump(0.3)
                For Each item In If(sn = counters(0), items, {items(1)})
                    kot.FlowLayoutPanel2.Controls.OfType(Of Button)().First(Function(b) b.Name = ItemCode(item)).PerformClick()
                    Pump(0.3)
                Next
                kot.EmployeeComboBox.SelectedIndex = kot.EmployeeComboBox.FindStringExact(waiter)
                kot.OrderStartBtn.PerformClick()
                Pump(1)
                If sn = counters(0) Then Assert.True(items.All(Function(i) kot.KOT1RTBox.Text.Contains(i)), kot.KOT1RTBox.Text)
            Next
            Dim saved = Function(sn As Integer) VTable("SELECT ItemName FROM KOT_Items WHERE OrderMainNo = @p0 ORDER BY ItemName", CStr(sn)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
            Assert.Equal(items.OrderBy(Function(i) i, StringComparer.Ordinal).ToArray(), saved(counters(0)))
            Assert.Equal({items(1)}, saved(counters(1)))
            Assert.Empty(Messages)
        Finally
            If kot.Visible Then kot.Close()
            Pump(0.3)
        End Try
    End Sub

    ' I5, I6: a dine-in order is taken at a table (Dine In, the table's button, the
    ' Ordering tab), then billed from the same table (View All Orders, Bill All Orders) into the open
    ' POS voucher; billing marks the order's items Completed and frees the table, as 001's did.
    <Fact>
    Public Sub DineInOrderBilledInPosCompletesItemsAndFreesTable()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim category = "Menu " & suffix
        Dim item = NewMenuItem(9, category)
        StockIn(item, 5)
        Dim waiter = NewParty("Employee")
        VExec("INSERT INTO KOT_OrderSectionHead (OrderType, Location, Idendifier, PriceList, Branch, Employee, Status) VALUES ('DINE IN', 'Hall', @p0, 'Retail Price', @p1, '', 'Vacant')", "T " & suffix, Branch)
        Dim sn = CInt(VTable("SELECT SN FROM KOT_OrderSectionHead WHERE Idendifier = @p0", "T " & suffix).Rows(0)(0))
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim main = MainWindow.Open()
        Dim kot As KOT_OrderTaking = Nothing
        Try
            CatchMessages()
            main.ItemsearchToolStripMenuItem.PerformClick()
            Pump(1)
            kot = Forms.KOT_OrderTaking
            PickTable(kot, sn)
            kot.TabControl2.SelectedTab = kot.OrderingTab
            Pump(0.3)
            Dim cat = kot.CategoryHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = category)
            kot.CategoryHeadDataGridView.CurrentCell = cat.Cells(0)
            Pump(0.3)
            kot.FlowLayoutPanel2.Controls.OfType(Of Button)().First(Function(b) b.Name = ItemCode(item)).PerformClick()
            Pump(0.3)
            kot.EmployeeComboBox.SelectedIndex = kot.EmployeeComboBox.FindStringExact(waiter)
            kot.OrderStartBtn.PerformClick()
            Pump(1)
            Assert.Equal("DINE IN", CStr(VTable("SELECT OrderType FROM KOT_OrdersV2 WHERE OrderMainNo = @p0", CStr(sn)).Rows(0)(0)))
            Assert.Equal("Serving", CStr(VTable("SELECT Status FROM KOT_Items WHERE OrderMainNo = @p0", CStr(sn)).Rows(0)(0)))
            Assert.Equal("Serving", CStr(VTable("SELECT Status FROM KOT_OrderSectionHead WHERE SN = @p0", sn).Rows(0)(0)))

            ' Billing: the table's open order, all its orders viewed, billed into the POS voucher.
            PickTable(kot, sn)
            kot.TabControl2.SelectedTab = kot.GetStartTab
            Pump(0.3)
            kot.KOT_OrdersV2DataGridView.CurrentCell = kot.KOT_OrdersV2DataGridView.Rows(0).Cells(1)
            kot.RadioButton1.PerformClick()
            Pump(0.3)
            Assert.Equal("9.000", kot.Total2LBL.Text)
            kot.BilltoAll.PerformClick()
            Pump(3, Function() Not kot.Visible AndAlso frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells(15).Value) = item))
            Pump(1)
            Dim line = frm.TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(15).Value) = item)
            Assert.Equal(9D, CDec(line.Cells(31).Value))
            Assert.Equal(New String() {"Completed"}, VTable("SELECT Status FROM KOT_Items WHERE OrderMainNo = @p0", CStr(sn)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
            Assert.Equal("Vacant", CStr(VTable("SELECT Status FROM KOT_OrderSectionHead WHERE SN = @p0", sn).Rows(0)(0)))
            SaveVoucher(frm)
            Assert.Equal(1, VTable("SELECT MQty FROM TransactionsTBL WHERE MItemName = @p0 AND MVoucherName = 'POS' AND MBranch = @p1", item, Branch).Rows.Count)
            Assert.Empty(Errors)
        Finally
            If kot IsNot Nothing AndAlso kot.Visible Then kot.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' From the home tab, clicks Dine In and then the table's button, as the waiter picks the table.
    Private Shared Sub PickTable(kot As KOT_OrderTaking, sn As Integer)
        kot.TabControl1.SelectedTab = kot.HomeTab
        Pump(0.3)
        kot.dineinbtn.PerformClick()
        Pump(0.5)
        kot.DineinLayoutPanel1.Controls.OfType(Of Button)().First(Function(b) CStr(b.Tag) = CStr(sn)).PerformClick()
        Pump(0.5)
    End Sub

    ' I7 (configure KOT printing): a kitchen section is chosen for the first KOT slot on the KOT
    ' screen's settings tab and saved into the file the screen reads back when it opens. No printer
    ' is installed here, so the slot's printer list is empty and its printer is saved blank.
    <Fact>
    Public Sub KitchenSectionPrintersAreSavedAndReadBack()
        Dim kitchen = "Kitchen " & Guid.NewGuid().ToString("N").Substring(0, 6)
        VExec("INSERT INTO SectionsTBL (SectionName) VALUES (@p0)", kitchen)
        Dim main = MainWindow.Open()
        CatchMessages()
        main.ItemsearchToolStripMenuItem.PerformClick()
        Pump(1)
        Dim kot = Forms.KOT_OrderTaking
        Try
            kot.TabControl1.SelectedTab = kot.SettingsTab
            kot.TabControl3.SelectedTab = kot.KotSettingsTab
            Pump(0.3)
            kot.Section1.SelectedIndex = kot.Section1.FindStringExact(kitchen)
            Assert.Equal(0, kot.Section1Printer.Items.Count)
            kot.SaveBtn.PerformClick()
            Pump(0.5)
            Assert.Contains("Saved", Messages)
            Dim dir = IO.Path.GetDirectoryName(GetType(KOT_OrderTaking).Assembly.Location)
            Assert.Equal(kitchen, IO.File.ReadAllText(IO.Path.Combine(dir, "Section1Template.dll")).Trim())
            Assert.Equal("", IO.File.ReadAllText(IO.Path.Combine(dir, "Section1Printer.dll")).Trim())
            kot.Close()
            Pump(0.3)
            main.ItemsearchToolStripMenuItem.PerformClick()
            Pump(1)
            kot = Forms.KOT_OrderTaking
            Assert.Equal(kitchen, kot.Section1.Text)
        Finally
            If kot.Visible Then kot.Close()
            Pump(0.3)
        End Try
    End Sub

    ' Transactions > Orders (KOTfrm): Dine In on a floor of its own, then Add New opens
    ' the new-table form (KotNewTable); the saved table is an OrderMgmt row of this branch and floor,
    ' listed back on the Orders screen as a free (dark green) table button.
    <Fact>
    Public Sub OrdersScreenAddsNewTableThroughKotNewTable()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim floor = "Floor " & suffix
        Dim table = "Table " & suffix
        Dim main = MainWindow.Open()
        Dim kot = Forms.KOTfrm
        Try
            main.OrdersToolStripMenuItem.PerformClick()
            Pump(1)
            Assert.True(kot.Visible)
            kot.OrderFloorCmb.Text = floor
            kot.dineinbtn.PerformClick()
            Pump(0.5)
            Assert.Equal("Dine In", kot.SelectionTittle.Text)
            kot.AddNewBtn.PerformClick()
            Pump(0.5)
            Dim nt = Forms.KotNewTable
            Assert.True(nt.Visible)
            Assert.Equal(floor, nt.TableLBL.Text)
            Type(nt.TableTxt, table)
            nt.SaveBtn.PerformClick()
            Pump(1, Function() Not nt.Visible)
            Dim saved = VTable("SELECT OrderType, OrderBranch, OrderFloor FROM OrderMgmt WHERE OrderName = @p0", table)
            Assert.Equal(1, saved.Rows.Count)
            Assert.Equal("Dine In", CStr(saved.Rows(0)("OrderType")))
            Assert.Equal(Branch, CStr(saved.Rows(0)("OrderBranch")))
            Assert.Equal(floor, CStr(saved.Rows(0)("OrderFloor")))
            Dim btn = kot.FlowLayoutPanel1.Controls.OfType(Of Button)().Single(Function(b) b.Name = table)
            Assert.Equal(System.Drawing.Color.DarkGreen, btn.BackColor)
            Assert.Empty(Errors)
        Finally
            If Forms.KotNewTable.Visible Then Forms.KotNewTable.Close()
            If kot.Visible Then kot.Close()
            Pump(0.5)
        End Try
    End Sub

    ' Transactions > Orders (KOTfrm): Take Away and Add New open the party list
    ' (PartyList); the customer found by mobile number is taken with a note, and the order is saved
    ' into OrderMgmt as a serving take-away order of this branch, then listed as the customer's button.
    <Fact>
    Public Sub OrdersScreenTakesTakeAwayOrderForParty()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim customer = "Guest " & suffix
        Dim mobile = "9" & suffix
        VExec("INSERT INTO PartyData (PartyName, PartyTAXNo, PartyContactNo, PartyAddress) VALUES (@p0, '', @p1, @p2)", customer, mobile, "Street " & suffix)
        Dim main = MainWindow.Open()
        Dim kot = Forms.KOTfrm
        Dim pl = Forms.PartyList
        Try
            main.OrdersToolStripMenuItem.PerformClick()
            Pump(1)
            Assert.True(kot.Visible)
            kot.takeawaybtn.PerformClick()
            Pump(0.5)
            Assert.Equal("Take Away", kot.SelectionTittle.Text)
            kot.AddNewBtn.PerformClick()
            Pump(1, Function() pl.Visible)
            Assert.True(pl.notesTxt.Visible)
            Type(pl.SearchText2, mobile)
            Pump(0.3)
            Assert.Equal(customer, CStr(pl.PartyDataDataGridView.CurrentRow.Cells(1).Value))
            Type(pl.notesTxt, "No onion")
            pl.OkBtn.PerformClick()
            Pump(1, Function() Not pl.Visible)
            Dim saved = VTable("SELECT OrderStatus, OrderType, OrderBranch, OrderPhoneNo, OrderAddress, OrderNotes FROM OrderMgmt WHERE OrderName = @p0", customer)
            Assert.Equal(1, saved.Rows.Count)
            Assert.Equal("Serving", CStr(saved.Rows(0)("OrderStatus")))
            Assert.Equal("Take Away", CStr(saved.Rows(0)("OrderType")))
            Assert.Equal(Branch, CStr(saved.Rows(0)("OrderBranch")))
            Assert.Equal(mobile, CStr(saved.Rows(0)("OrderPhoneNo")))
            Assert.Equal("Street " & suffix, CStr(saved.Rows(0)("OrderAddress")))
            Assert.Equal("No onion", CStr(saved.Rows(0)("OrderNotes")))
            kot.takeawaybtn.PerformClick()
            Pump(0.5)
            Dim btn = kot.FlowLayoutPanel1.Controls.OfType(Of Button)().Single(Function(b) b.Name = customer)
            Assert.Equal(System.Drawing.Color.DarkRed, btn.BackColor)
            Assert.Empty(Errors)
        Finally
            If pl.Visible Then pl.Close()
            If kot.Visible Then kot.Close()
            Pump(0.5)
        End Try
    End Sub

    ' PartyList: once the only party found is deleted, OK has no party to take and the list stays open.
    <Fact>
    Public Sub PartyListOkAfterTheLastPartyFoundIsDeletedKeepsTheList()
        Dim suffix = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim customer = "Guest " & suffix
        Dim mobile = "9" & suffix
        VExec("INSERT INTO PartyData (PartyName, PartyTAXNo, PartyContactNo, PartyAddress) VALUES (@p0, '', @p1, '')", customer, mobile)
        Dim main = MainWindow.Open()
        Dim kot = Forms.KOTfrm
        Dim pl = Forms.PartyList
        Try
            main.OrdersToolStripMenuItem.PerformClick()
            Pump(1)
            kot.takeawaybtn.PerformClick()
            Pump(0.5)
            kot.AddNewBtn.PerformClick()
            Pump(1, Function() pl.Visible)
            Type(pl.SearchText2, mobile)
            Pump(0.3)
            Using AnswerYes()
                pl.DeleteBtn.PerformClick()
                Pump(0.5)
            End Using
            Assert.Equal(0, pl.PartyDataDataGridView.RowCount)
            pl.OkBtn.PerformClick()
            Pump(0.3)
            Assert.True(pl.Visible)
            Assert.Equal(0, VTable("SELECT OrderName FROM OrderMgmt WHERE OrderName = @p0", customer).Rows.Count)
            Assert.Empty(Errors)
        Finally
            If pl.Visible Then pl.Close()
            If kot.Visible Then kot.Close()
            Pump(0.5)
        End Try
    End Sub
End Class
