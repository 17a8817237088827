' Jobs B15-B27 of the job list (master data): each test does the job through the program's own
' forms, started from the main window's menu, and checks the rows it leaves in the company database.
Public Class MasterData2Tests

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

    Private Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' An item with the given code, name and cost rate.
    Private Shared Sub AddItem(code As String, cost As Decimal)
        Scalar("INSERT INTO ItemHeadTbl (ItemName, ItemCode, ItemBarcode, ItemUnit, ItemCategory, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass) VALUES (@p0, @p0, @p0, 'Nos', 'General', @p1, @p1, @p1, @p1, 'Exempted')", code, cost)
    End Sub

    ' A link label has no PerformClick: this raises its LinkClicked as a click does.
    Private Shared Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ' Runs the action once a form of this type is shown (for modal dialogs, whose ShowDialog
    ' blocks the click that opened them). The timer stops itself after the action.
    Private Shared Sub WhenShown(Of T As Form)(action As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dim timer As New Timer() With {.Interval = 100}
        Dim waited = 0
        AddHandler timer.Tick, Sub()
                                   waited += 1
                                   Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If frm Is Nothing OrElse (ready IsNot Nothing AndAlso Not ready(frm) AndAlso waited < 50) Then Return
                                   timer.Stop()
                                   action(frm)
                                   ' A dialog the action left open would block the test for good.
                                   If frm.Visible Then frm.Close()
                               End Sub
        timer.Start()
    End Sub

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' The main window after login. The classic home (MenueFrm_Load) opens the Sales voucher and
    ' hides the main window; these jobs start from the main window, so the voucher is closed and
    ' the window shown again.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        For Each voucher In Application.OpenForms.OfType(Of MainTransaction2)().ToList()
            voucher.Close()
        Next
        If Not main.Visible Then main.Show()
        Pump(0.5)
        Return main
    End Function

    ' B18: an area is added with its delivery driver, then renamed from the list.
    <Fact>
    Public Sub B18_AreaIsAddedAndRenamed()
        Dim main = OpenMain()
        main.AreaOfPartyToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Forms.AreaList
        list.NewBtn.PerformClick()
        Pump(1)
        Dim area = Unique("Area")
        Forms.NewArea.TextBox1.Text = area
        Forms.NewArea.SaveAndNew.PerformClick()
        Pump(1)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM AreaPartyTBL WHERE PartyAreaName = @p0", area)))

        list.TextBox1.Text = area
        Pump(0.5)
        list.AreaPartyTBLDataGridView.CurrentCell = list.AreaPartyTBLDataGridView.Rows(0).Cells(0)
        list.EditBtn.PerformClick()
        Pump(1)
        Forms.EditArea.TextBox1.Text = area & "X"
        Forms.EditArea.SaveAndNew.PerformClick()
        Pump(1)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM AreaPartyTBL WHERE PartyAreaName = @p0", area)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM AreaPartyTBL WHERE PartyAreaName = @p0", area & "X")))
        list.Close()
    End Sub

    ' B22: two raw materials are assigned to a finished item; the recipe rows carry quantity,
    ' cost rate and rate x quantity.
    <Fact>
    Public Sub B22_RawMaterialsAreAssignedToFinishedItem()
        Dim fin = Unique("Fin"), raw1 = Unique("Raw"), raw2 = Unique("Raw")
        AddItem(fin, 50D)
        AddItem(raw1, 4D)
        AddItem(raw2, 2.5D)
        Dim main = OpenMain()
        main.AssignRawMaterialsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.AssignRawMaterialsFrm
        frm.FinishedCmb.SelectedValue = fin
        frm.RawCmb.SelectedValue = raw1
        frm.QtyTxt.Text = "3"
        frm.AddBtn.PerformClick()
        frm.RawCmb.SelectedValue = raw2
        frm.QtyTxt.Text = "2"
        frm.AddBtn.PerformClick()
        Assert.Equal("Cost of one unit: 17.00", frm.TotalLbl.Text)
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM ItemGroupTbl WHERE BPMainItemCode = @p0", fin)))
        Assert.Equal(12D, CDec(Scalar("SELECT TotalRate FROM ItemGroupTbl WHERE BPMainItemCode = @p0 AND GPItemCode = @p1", fin, raw1)))

        ' The finished item itself is refused as its own raw material.
        frm.RawCmb.SelectedValue = fin
        frm.QtyTxt.Text = "1"
        frm.AddBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("An item cannot be its own raw material.", Messages)
        frm.Close()
    End Sub

    ' B23: a currency with its rate is added (CurrencyHead2 is opened as the voucher's "Create
    ' currency" link does).
    <Fact>
    Public Sub B23_CurrencyIsAdded()
        OpenMain()
        Forms.CurrencyHead2.Show()
        Forms.CurrencyHead2.TopMost = True
        Pump(1)
        Dim frm = Forms.CurrencyHead2
        Dim cur = Unique("USD")
        ClickLink(frm.LinkLabel1)
        frm.Button1.PerformClick()
        Pump(0.5)
        Assert.Contains("Please Fill Completely", Messages)
        frm.TextBox1.Text = cur
        frm.TextBox2.Text = "110.5"
        frm.TextBox3.Text = "Dollar"
        frm.TextBox4.Text = "Cent"
        frm.ComboBox1.SelectedItem = "n2"
        frm.Button1.PerformClick()
        frm.Button3.PerformClick()
        Pump(0.5)
        Assert.Equal("110.5", CStr(Scalar("SELECT CurrAmount FROM CurrencyHead WHERE Currency = @p0", cur)))
        frm.Button4.PerformClick()
        Pump(0.5)
    End Sub

    ' B25: a batch takes the cost of its latest purchase line: two lines saved through the Purchase
    ' voucher, each with a new batch made from its batch cell, are counted by the updater.
    <Fact>
    Public Sub B25_BatchCostsAreUpdatedFromPurchases()
        Dim main = OpenMain()
        main.BatchCodeRateUpdaterToolStripMenuItem.PerformClick()
        Pump(1)
        Dim upd = Forms.BatchCostUpdater
        upd.UpdateBtn.PerformClick()
        Pump(0.5)
        Dim before = upd.StatusLbl.Text.Split(" "c)
        Dim items = {NewItem(390, 500), NewItem(410, 500)}, batches = {Unique("RB").Replace(" ", ""), Unique("RB").Replace(" ", "")}
        VExec("UPDATE ItemHeadTbl SET ItemBatchStatus = 'Enabled' WHERE ItemName IN (@p0, @p1)", items(0), items(1))
        Dim frm = OpenVoucher(Function(m) m.PurchaseToolStripMenuItem, "Purchase")
        Dim grid = frm.TransactionsTBLDataGridView
        ' A new company's Purchase hides the batch column; Enable/Disable Columns shows it.
        frm.EnableDisableColumnsToolStripMenuItem.PerformClick()
        Pump(0.5)
        Forms.TransactionsColumnWidthSettings.BatchChk.Checked = True
        For i = 0 To 1
            AddLine(frm, items(i), 1)
            ' Entering the batch cell opens the item's batches; their new-batch link opens NewBatch.
            grid.CurrentCell = grid.CurrentRow.Cells(24)
            Pump(1, Function() Forms.BatchSelectionFrm.Visible)
            ClickLink(Forms.BatchSelectionFrm.LinkLabel3)
            Pump(1, Function() Forms.NewBatch.Visible)
            Forms.NewBatch.BatchTxt.Text = batches(i)
            Forms.NewBatch.SaveAndClose.PerformClick()
            Pump(0.5)
        Next
        Forms.TransactionsColumnWidthSettings.Close()
        frm.PartyMain.Text = NewParty("Supplier")
        SaveVoucher(frm)
        frm.Close()
        upd.UpdateBtn.PerformClick()
        Pump(0.5)
        Assert.Equal((CInt(before(0)) + 2) & " of " & (CInt(before(2)) + 2) & " batches updated.", upd.StatusLbl.Text)
        Assert.Equal(390D, CDec(Scalar("SELECT BatchCost FROM BatchHead WHERE BatchCode = @p0", batches(0))))
        Assert.Equal(410D, CDec(Scalar("SELECT BatchCost FROM BatchHead WHERE BatchCode = @p0", batches(1))))
        upd.Close()
    End Sub

    ' B19: a walk-in customer (phone, name, address) is recorded from the classic home's list;
    ' the same phone number again is refused.
    <Fact>
    Public Sub B19_WalkInCustomerIsRecorded()
        OpenMain()
        Dim phone = "05" & CStr(DateTime.Now.Ticks Mod 100000000)
        Forms.PartyList.MdiParent = Forms.MdiMainFrm
        Forms.PartyList.Show()
        Pump(0.5)
        WhenShown(Of NewPartyList)(Sub(frm)
                                       frm.MobNoTxt.Text = phone
                                       frm.LedNameTxt.Text = "Walk In " & phone
                                       frm.AD1.Text = "12 Road"
                                       frm.saveclose.PerformClick()
                                   End Sub)
        Forms.PartyList.NewBtn.PerformClick()
        Pump(1)
        Assert.Equal("12 Road" & Environment.NewLine, CStr(Scalar("SELECT PartyAddress FROM PartyData WHERE PartyContactNo = @p0", phone)))

        WhenShown(Of NewPartyList)(Sub(frm)
                                       frm.MobNoTxt.Text = phone
                                       frm.LedNameTxt.Text = "Someone Else"
                                       frm.saveclose.PerformClick()
                                   End Sub)
        Forms.PartyList.Show()
        Forms.PartyList.NewBtn.PerformClick()
        Pump(1)
        Assert.Contains("This Party Already Exist.", Messages)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM PartyData WHERE PartyContactNo = @p0", phone)))
    End Sub

    ' B20: an additional voucher based on Sales gets a settings row per branch (with the defaults
    ' VoucherDefault writes), a permission row per user and its VoucherNamesTBL row.
    <Fact>
    Public Sub B20_AdditionalVoucherIsDefined()
        Dim main = OpenMain()
        main.VoucherHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.AdditionalVouchers
        Dim name = Unique("Sales")
        frm.VoucherName.Text = name
        frm.SaveBtn2.PerformClick()
        Pump(0.5)
        Assert.Contains("Please Fill Compleatly", Messages)
        frm.VoucherTypeCombo.SelectedItem = "Sales"
        ' Without a window manager (Xvfb) the dialog is not activated, and its Activated handler
        ' is what shows the voucher button: the activation is raised as a window manager would.
        WhenShown(Of VoucherDefault)(Sub(d)
                                         GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {EventArgs.Empty})
                                         d.VoucherBTN.PerformClick()
                                     End Sub)
        frm.SaveBtn2.PerformClick()
        Pump(1)
        ' A second voucher, based on Purchase, gets its own VoucherNamesTBL row.
        main.VoucherHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim second = Unique("Purchase")
        Forms.AdditionalVouchers.VoucherName.Text = second
        Forms.AdditionalVouchers.VoucherTypeCombo.SelectedItem = "Purchase"
        WhenShown(Of VoucherDefault)(Sub(d)
                                         GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {EventArgs.Empty})
                                         d.VoucherBTN.PerformClick()
                                     End Sub)
        Forms.AdditionalVouchers.SaveBtn2.PerformClick()
        Pump(1)
        Assert.Equal("Vouchers", CStr(Scalar("SELECT VcType FROM VoucherNamesTBL WHERE VoucherName = @p0 AND VoucherTypeVC = 'Purchase'", second)))
        Assert.Equal("Vouchers", CStr(Scalar("SELECT VcType FROM VoucherNamesTBL WHERE VoucherName = @p0 AND VoucherTypeVC = 'Sales'", name)))
        Assert.Equal("Allow", CStr(Scalar("SELECT PView FROM UsrPrmiss WHERE PVoucher = @p0 AND PerUserName = @p1", name, User)))
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM BranchHeadTbl")), CInt(Scalar("SELECT COUNT(*) FROM VoucherSettingTBL WHERE VoucherName = @p0 AND VoucherType = 'Sales'", name)))
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM BranchHeadTbl")), CInt(Scalar("SELECT COUNT(*) FROM VoucherSettingTBL WHERE VoucherName = @p0 AND WItem = '140'", name)))

        ' The same name again is refused.
        main.VoucherHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Forms.AdditionalVouchers.VoucherName.Text = name
        Forms.AdditionalVouchers.VoucherTypeCombo.SelectedItem = "Sales"
        Forms.AdditionalVouchers.SaveBtn2.PerformClick()
        Pump(0.5)
        Assert.Contains("This Voucher Already Exist", Messages)
        Forms.AdditionalVouchers.Close()
    End Sub

    ' B21: a component is added to a kit (an item in mode GROUP ITEMS); the kit's cost becomes
    ' the components' total and both are saved.
    <Fact>
    Public Sub B21_KitTakesItsComponents()
        Dim kit = Unique("Kit"), part = Unique("Part")
        AddItem(part, 3.5D)
        AddItem(kit, 0D)
        Scalar("UPDATE ItemHeadTbl SET ItemMode = 'GROUP ITEMS' WHERE ItemCode = @p0", kit)
        Dim main = OpenMain()
        main.ItemGroupingToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.GroupItemsFrm
        frm.SearchText2.Text = kit
        frm.ItemHeadTblDataGridView.CurrentCell = frm.ItemHeadTblDataGridView.Rows(0).Cells(0)
        frm.Search2S.Text = part
        frm.DataGridView1.CurrentCell = frm.DataGridView1.Rows(0).Cells(0)
        frm.AddBtn.PerformClick()
        Assert.Equal("3.5", frm.totalcosttxt.Text)
        frm.SaveBBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(1D, CDec(Scalar("SELECT GPQty FROM ItemGroupTbl WHERE BPMainItemCode = @p0 AND GPItemCode = @p1", kit, part)))
        Assert.Equal(3.5D, CDec(Scalar("SELECT ItemCostRate FROM ItemHeadTbl WHERE ItemCode = @p0", kit)))
        frm.Close()
    End Sub

    ' B24: retail prices of the listed items are raised 20 % over cost and saved (the update
    ' button unlocks with the password of the admin account, "admin"); min/max rates without
    ' their percentages are refused.
    <Fact>
    Public Sub B24_PricesAreUpdatedInBulk()
        Dim tag = Unique("Bulk")
        AddItem(tag & " A", 10D)
        AddItem(tag & " B", 25D)
        Dim main = OpenMain()
        main.PriceUpdaterToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.PriceUpdaterFrm
        frm.SearchText2.Text = tag
        Assert.Equal(2, frm.ItemHeadTblDataGridView.RowCount)
        frm.TabControl1.SelectedTab = frm.TabPage2
        frm.TextBox2.Text = "admin"
        frm.MinMaxStatusCmb.SelectedItem = "Enabled"
        frm.Button8.PerformClick()
        Pump(0.5)
        Assert.Contains("Please Enter Minium Rate % Or Maximum Rate %", Messages)
        frm.MinMaxStatusCmb.SelectedItem = "Disabled"
        frm.srpercentage.Text = "20"
        frm.Button8.PerformClick()
        frm.SaveBtn2.PerformClick()
        Pump(0.5)
        Assert.Equal(12D, CDec(Scalar("SELECT ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @p0", tag & " A")))
        Assert.Equal(30D, CDec(Scalar("SELECT ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @p0", tag & " B")))
        Assert.Equal("Disabled", CStr(Scalar("SELECT ItemMinMaxStatus FROM ItemHeadTbl WHERE ItemCode = @p0", tag & " B")))
        frm.Close()
    End Sub

    ' B24: the tax and price update buttons unlock with the password of an Admin account made in
    ' User Accounts, and lock again on another word.
    <Fact>
    Public Sub B24_UpdateButtonsUnlockWithAnAdminPassword()
        Dim main = OpenMain()
        Dim pass = Unique("pw")
        main.UserAccountsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim users = Forms.UserAccount2
        users.NewUsr.PerformClick()
        users.NewUserBtn.PerformClick()
        users.UnameTxt.Text = Unique("Boss")
        users.PassTxt.Text = pass
        users.pintxt.Text = "4444"
        users.BranchTxt.Text = Branch
        users.RollTxt.SelectedItem = "Admin"
        users.BranchAccCmb.Text = "All Branches"
        users.SvBtn.PerformClick()
        users.Close()
        main.PriceUpdaterToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.PriceUpdaterFrm
        frm.TextBox1.Text = pass
        frm.TextBox2.Text = pass
        Assert.True(frm.UpdateTaxBtn.Enabled)
        Assert.True(frm.Button8.Enabled)
        frm.TextBox1.Text = pass & "x"
        frm.TextBox2.Text = pass & "x"
        Assert.False(frm.UpdateTaxBtn.Enabled)
        Assert.False(frm.Button8.Enabled)
        frm.Close()
    End Sub

    ' B15: a ledger made from the classic home's Create New, on no chart node, shows under OTHER
    ' ACCOUNTS in the chart and on the new statements; a ledger is created under a chart-of-accounts
    ' node and shows under that node; a node that has ledgers, or child accounts, is not deleted.
    <Fact>
    Public Sub B15_LedgerIsCreatedUnderChartNode()
        Scalar("IF NOT EXISTS (SELECT 1 FROM AccountGroupHead WHERE GroupName = 'Expenses') INSERT INTO AccountGroupHead (GroupName, GrupUnder, GroupAct) VALUES ('Expenses', 'Indirect Expenses', 'Dr')")
        Dim main = OpenMain()
        Dim home = Forms.MenueFrm
        If Not home.Panel2.Visible Then home.createnewbtn.PerformClick()
        home.newexpbtn.PerformClick()
        Pump(1)
        Dim expense = Unique("Exp")
        Forms.NewLedgerFrm.LedNameTxt.Text = expense
        Forms.NewLedgerFrm.LedIdTxt.Text = expense
        Forms.NewLedgerFrm.saveclose.PerformClick()
        Pump(0.5)
        Assert.Equal("Expenses", Scalar("SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @p0", expense))
        ' A four-level branch of the chart (title, main group, group, subgroup), with serials above
        ' every existing one, and an account group for the ledger.
        Dim root = Unique("TITLE"), sub4 = Unique("Sub")
        Scalar("DECLARE @s money = (SELECT ISNULL(MAX(COASerial), 0) FROM ChartOfAccounts); " &
               "INSERT INTO ChartOfAccounts (COASerial, COAType, COAParantSerial, COAAccount, COAAct) VALUES (@s + 1, 'TITLE', 0, @p0, 'Dr'), (@s + 2, 'MAIN GROUP', @s + 1, @p0 + ' Main', 'Dr'), (@s + 3, 'GROUP', @s + 2, @p0 + ' Group', 'Dr'), (@s + 4, 'SUB GROUP', @s + 3, @p1, 'Dr')", root, sub4)
        Dim group = Unique("Group")
        Scalar("INSERT INTO AccountGroupHead (GroupName, GrupUnder, GroupAct) VALUES (@p0, 'Expenses', 'Dr')", group)
        main.LedgersToolStripMenuItem2.PerformClick()
        Pump(1)
        Dim frm = Forms.ChartOfAccounts
        frm.TreeView1.SelectedNode = frm.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "OTHER ACCOUNTS")
        Assert.Contains(expense, frm.DordaFenDBDataSet.LedgerHeadTbl.Select(Function(r) r.LedName))
        Dim node = frm.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = root).Nodes(0).Nodes(0).Nodes(0)
        frm.TreeView1.SelectedNode = node
        Assert.Equal(sub4, frm.TextBox4.Text)
        frm.NewBtn1.PerformClick()
        Pump(1)
        Dim led = Forms.NewLedgerFrm
        Dim name = Unique("Led")
        led.LedNameTxt.Text = name
        led.LedIdTxt.Text = name
        led.AccountGroupCmb.SelectedIndex = led.AccountGroupCmb.FindStringExact(group)
        led.saveclose.PerformClick()
        Pump(1)
        Assert.Equal(sub4, CStr(Scalar("SELECT LED_SUBGROUP FROM LedgerHeadTbl WHERE LedName = @p0", name)))
        Assert.Equal(root, CStr(Scalar("SELECT LED_TITTLE FROM LedgerHeadTbl WHERE LedName = @p0", name)))
        ' Saving refills the chart's ledger list with every ledger; selecting the node again lists
        ' its own.
        frm.TreeView1.SelectedNode = node.Parent
        frm.TreeView1.SelectedNode = node
        Assert.Equal(1, frm.LedgerHeadTblDataGridView.RowCount)

        frm.DeleteToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("This account cannot be deleted because it has linked ledger entries.", Messages)
        frm.TreeView1.SelectedNode = node.Parent
        frm.DeleteToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("This account cannot be deleted because it has child accounts.", Messages)
        ' A search that hides the node's ledger from the grid does not let the node be deleted.
        frm.TreeView1.SelectedNode = node
        frm.ItemSearchModeComboBox.SelectedIndex = frm.ItemSearchModeComboBox.FindStringExact("Search By Name")
        frm.SearchText2.Text = Unique("None")
        Assert.Equal(0, frm.LedgerHeadTblDataGridView.RowCount)
        Dim seen = Messages.Count
        Using AnswerYes()
            frm.DeleteToolStripMenuItem.PerformClick()
            Pump(0.5)
        End Using
        Assert.Contains("This account cannot be deleted because it has linked ledger entries.", Messages.Skip(seen))
        Assert.Equal(4, CInt(Scalar("SELECT COUNT(*) FROM ChartOfAccounts WHERE COAAccount LIKE @p0 + '%' OR COAAccount = @p1", root, sub4)))
        frm.Close()

        ' The classic home's ledger, posted on a day of its own, makes the new trial balance's
        ' OTHER ACCOUNTS line.
        Dim day = New Date(New Random().Next(2100, 9000), 6, 1)
        ReportsData.AddLedgerLine("Journal", "Journal", 1, day, expense, 777D, 0D)
        main.TrialBalanceNewBetaReleaseToolStripMenuItem.PerformClick()
        Dim tb = Forms.FinanceReportFrm
        Pump(1)
        tb.StartDate.Value = day
        tb.EndDate.Value = day
        tb.BranchCombo.SelectedIndex = tb.BranchCombo.FindStringExact(Branch)
        tb.TbRadio.Checked = True
        Assert.True(Pump(60, Function() tb.AccTBtblBindingSource.Cast(Of DataRowView)().Any(Function(r) Convert.ToString(r(2)).StartsWith("OTHER ACCOUNTS  [777"))), String.Join("|", Errors))
        tb.Close()
    End Sub

    ' B16: a customer is created from the customer list and classified under trade receivables;
    ' the same name again is refused.
    <Fact>
    Public Sub B16_CustomerIsCreatedAndSafelyKept()
        Dim main = OpenMain()
        main.CustomerHeadToolStripMenuItem.PerformClick()
        Dim list = Forms.PartyHead
        Assert.True(Pump(10, Function() list.MoveLbl.Text = "Customers" AndAlso list.NewBtn.Enabled), String.Join("|", Messages))
        Dim name = Unique("Cust")
        list.NewBtn.PerformClick()
        Dim party = Forms.NewPartyHead
        Assert.True(Pump(10, Function() party.pernewtxt.Text = "Allow" AndAlso party.saveclose.Enabled), String.Join("|", Messages))
        party.LedNameTxt.Text = name
        party.LedIdTxt.Text = name
        party.NextBtn1.PerformClick()
        party.NextBtn2.PerformClick()
        party.saveclose.PerformClick()
        Assert.True(Pump(10, Function() CInt(Scalar("SELECT COUNT(*) FROM LedgerHeadTbl WHERE LedName = @p0", name)) = 1), String.Join("|", Messages))
        Assert.Equal("Customer", CStr(Scalar("SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @p0", name)))
        Assert.Equal("Trade Receivables", CStr(Scalar("SELECT LED_SUBGROUP FROM LedgerHeadTbl WHERE LedName = @p0", name)))
        Pump(1)

        list.NewBtn.PerformClick()
        party = Forms.NewPartyHead
        Assert.True(Pump(10, Function() party.pernewtxt.Text = "Allow" AndAlso party.saveclose.Enabled), String.Join("|", Messages))
        party.LedNameTxt.Text = name
        party.LedIdTxt.Text = name & "2"
        party.NextBtn1.PerformClick()
        party.NextBtn2.PerformClick()
        party.saveclose.PerformClick()
        Assert.True(Pump(10, Function() Messages.Any(Function(m) m.StartsWith("Party name already exists: " & name))), String.Join("|", Messages))
        party.Close()

        list.Close()
    End Sub

    ' B26: the retail price of a weighing-scale item is changed in the scale price list and
    ' saved (the export to Excel goes through a save-file dialog and is not driven here).
    <Fact>
    Public Sub B26_ScalePriceIsUpdated()
        Dim item = Unique("Scale")
        AddItem(item, 4D)
        Scalar("UPDATE ItemHeadTbl SET ItemSection = 'Weighing Scale Items' WHERE ItemCode = @p0", item)
        Dim main = OpenMain()
        main.WeighingScalePriceUpdaterToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Forms.WeighingScaleUpdater
        Dim row = frm.ItemHeadTblDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("ItemCode")) = item)
        Assert.Equal("ItemSaleRate", frm.ItemHeadTblDataGridView.Columns(2).DataPropertyName)
        row.Cells(2).Value = 6.75D
        frm.UpdateBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("Pricelist updated.", Messages)
        Assert.Equal(6.75D, CDec(Scalar("SELECT ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @p0", item)))
        frm.Close()
    End Sub

End Class
