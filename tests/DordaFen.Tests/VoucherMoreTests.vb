' Area C: a saved voucher found again and altered (C14), deleted with its lines (C16),
' a bill held and recalled (C15), and a credit bill settled against a sales return (C19), all through
' the voucher screen MainTransaction2 opened from the main menu.
Public Class VoucherMoreTests

    Private Function OpenSales() As MainTransaction2
        Return OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
    End Function

    ' Types a quantity into a line's Qty cell, as a user edits the grid.
    Private Sub SetQty(frm As MainTransaction2, row As Integer, qty As Decimal)
        Dim grid = frm.TransactionsTBLDataGridView
        grid.CurrentCell = grid.Rows(row).Cells(28)
        grid.BeginEdit(True)
        grid.EditingControl.Text = qty.ToString()
        grid.EndEdit()
        Pump(0.2)
    End Sub

    ' A cash Sales voucher with one line for the party; returns its number.
    Private Function SavedSale(item As String, qty As Decimal, party As String) As Integer
        Dim frm = OpenSales()
        Try
            AddLine(frm, item, qty)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Return CInt(SavedHeads("Sales", party).Rows(0)("MSInvNo"))
    End Function

    ' Opens the Sales (or Sales Return) voucher, types the number after the voucher's and steps back with ◀, as a
    ' user finds an earlier voucher; waits until the voucher is loaded for altering.
    Private Function Reopen(number As Integer, party As String, Optional returns As Boolean = False) As MainTransaction2
        Dim frm = If(returns, OpenVoucher(Function(m) m.SalesReturnToolStripMenuItem, "Sales Return"), OpenSales())
        frm.VcNoTxt.Text = (number + 1).ToString()
        frm.MoveBackBtn.PerformClick()
        Pump(5, Function() frm.Alter.Checked AndAlso frm.PartyMain.Text = party AndAlso frm.TransactionsTBLDataGridView.RowCount > 0)
        Return frm
    End Function

    ' C14: a saved voucher is found again, its line's quantity altered and saved again: the same
    ' voucher holds the new quantity and total, with one header and one line.
    <Fact>
    Public Sub SavedVoucherIsReopenedAlteredAndSavedAgain()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim number = SavedSale(item, 2, party)
        Dim frm = Reopen(number, party)
        Try
            Assert.Equal(number.ToString(), frm.VcNoTxt.Text)
            Assert.True(frm.Alter.Checked, "voucher not loaded for altering")
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
            SetQty(frm, 0, 3)
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim lines = SavedLines("Sales", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(3D, CDec(lines.Rows(0)("MQtyOUT")))
        Assert.Equal(number, CInt(lines.Rows(0)("MInvNo")))
        Dim head = SavedHeads("Sales", party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(300D, CDec(head.Rows(0)("MSNetTotal")))
        Assert.Equal(300D, LedgerRows("Sales", number)("Sales").Item2)
    End Sub

    ' C16: a line removed from the grid before saving is not saved; the saved voucher, reopened
    ' and deleted from the context menu (answering Yes), is gone from lines, header and ledger.
    <Fact>
    Public Sub LineAndSavedVoucherAreDeleted()
        Dim item1 = NewItem(40, 100)
        Dim item2 = NewItem(10, 25)
        Dim party = NewParty("Customer")
        StockIn(item1, 10)
        StockIn(item2, 10)
        Dim frm = OpenSales()
        Try
            AddLine(frm, item1, 1)
            AddLine(frm, item2, 2)
            frm.TransactionsTBLBindingSource.Position = 0
            frm.RemoveSelectedLineAltDelToolStripMenuItem.PerformClick()
            Pump(0.2)
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim lines = SavedLines("Sales", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(item2, CStr(lines.Rows(0)("MItemName")))
        Dim number = CInt(lines.Rows(0)("MInvNo"))
        Assert.NotEmpty(LedgerRows("Sales", number))

        frm = Reopen(number, party)
        Try
            Assert.True(frm.Alter.Checked, "voucher not loaded for altering")
            Using AnswerYes()
                frm.DeleteVoucherCtrlDelToolStripMenuItem.PerformClick()
                Pump(2, Function() SavedHeads("Sales", party).Rows.Count = 0)
            End Using
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Assert.Contains("Do You Want To Delete This Voucher ?", Messages)
        Assert.True(SavedLines("Sales", party).Rows.Count = 0, String.Join(" | ", Messages) & " / " & String.Join(" | ", Errors))
        Assert.Equal(0, SavedHeads("Sales", party).Rows.Count)
        Assert.Empty(LedgerRows("Sales", number))
    End Sub

    ' C15: a bill is held from the payment panel (Hold, then the Hold button) and saved with mode
    ' Hold; on a new voucher UnHold lists it, recalling it loads its lines, and saving it in cash
    ' turns the same voucher into a cash bill paid into a cash ledger.
    <Fact>
    Public Sub HeldBillIsRecalledAndSaved()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenSales()
        Try
            AddLine(frm, item, 2)
            frm.PartyMain.Text = party
            frm.SaveButn.PerformClick()
            Pump(1)
            frm.HoldMOPBtn.PerformClick()
            Pump(0.5)
            frm.HoldBtn.PerformClick()
            Pump(2)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim head = SavedHeads("Sales", party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal("Hold", CStr(head.Rows(0)("MSModeOfPayment")))
        Dim number = CInt(head.Rows(0)("MSInvNo"))

        frm = OpenSales()
        Dim unhold = Global.DordaFen.My.MyProject.Forms.UnHoldFrm
        Try
            frm.UnHoldBtn.PerformClick()
            Pump(3, Function() unhold.Visible AndAlso unhold.TransactionSingleTBLDataGridView.RowCount > 0)
            Dim grid = unhold.TransactionSingleTBLDataGridView
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CInt(r.Cells(3).Value) = number)
            Assert.NotNull(row)
            grid.CurrentCell = row.Cells(3)
            unhold.Button1.PerformClick()
            Pump(5, Function() frm.Alter.Checked AndAlso frm.PartyMain.Text = party AndAlso frm.TransactionsTBLDataGridView.RowCount > 0)
            Assert.False(unhold.Visible)
            Assert.Equal(number.ToString(), frm.VcNoTxt.Text)
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
            ' The recalled bill opens on the Hold tab: the user clicks Cash, then saves.
            frm.SaveButn.PerformClick()
            Pump(1)
            frm.MOPCashBtn.PerformClick()
            Pump(0.5)
            frm.CashSaveBtn.PerformClick()
            Pump(2)
        Finally
            If unhold.Visible Then unhold.Close()
            frm.Close()
            Pump(0.5)
        End Try
        head = SavedHeads("Sales", party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(number, CInt(head.Rows(0)("MSInvNo")))
        Assert.Equal("Cash", CStr(head.Rows(0)("MSModeOfPayment")))
        Assert.Equal(200D, CDec(head.Rows(0)("MSNetTotal")))
        Dim lines = SavedLines("Sales", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        ' The cash is debited to the cash ledger the payment panel offers.
        Dim cash = LedgerRows("Sales", number).First(Function(l) l.Key <> party AndAlso l.Value.Item1 = 200D).Key
        Assert.Equal({"Cash"}, VTable("SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @p0", cash).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    ' Clicks Save and saves the bill on credit from the payment panel.
    Private Sub SaveOnCredit(frm As MainTransaction2)
        frm.SaveButn.PerformClick()
        Pump(1)
        frm.CreditBtn.PerformClick()
        Pump(0.5)
        frm.CreditSaveBtn.PerformClick()
        Pump(2)
    End Sub

    ' C19: a credit Sales bill, then a credit Sales Return for the same customer: saving the
    ' return opens the bill-wise settlement, which lists the open bill; 60 of the return is
    ' allocated to it, and BVSettle and the bill's ledger row hold the settlement.
    <Fact>
    Public Sub ReturnIsSettledAgainstCreditBill()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenSales()
        Try
            AddLine(frm, item, 2)
            frm.PartyMain.Text = party
            SaveOnCredit(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim bill = SavedHeads("Sales", party)
        Assert.Equal("Credit", CStr(bill.Rows(0)("MSModeOfPayment")))
        Dim billNo = CInt(bill.Rows(0)("MSInvNo"))

        Dim settle = Global.DordaFen.My.MyProject.Forms.BillWiseSettle02
        frm = OpenVoucher(Function(m) m.SalesReturnToolStripMenuItem, "Sales Return")
        Try
            AddLine(frm, item, 1)
            frm.PartyMain.Text = party
            SaveOnCredit(frm)
        Finally
            If settle.Visible Then settle.Close()
            frm.Close()
            Pump(0.5)
        End Try
        Dim returnNo = CInt(SavedHeads("Sales Return", party).Rows(0)("MSInvNo"))

        ' The saved return is found again and settled from its context menu, which closes the
        ' voucher and opens the settlement.
        frm = Reopen(returnNo, party, True)
        Try
            Assert.True(frm.Alter.Checked, "return not loaded for altering")
            frm.BillWiseSettlementToolStripMenuItem.PerformClick()
            settle = Global.DordaFen.My.MyProject.Forms.BillWiseSettle02
            Pump(1, Function() settle.Visible AndAlso Not frm.Visible)
            Assert.True(settle.Visible, "settlement not opened: " & String.Join(" | ", Messages))
            Assert.Equal(returnNo.ToString(), settle.backvoucherno.Text)
            ' Without a window manager (Xvfb) the form is not activated, and its Activated handler
            ' lists the bills: the activation is raised as a window manager would.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(settle, {EventArgs.Empty})
            Dim grid = settle.LedgerMainTBLDataGridView
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(1).Value) = "Sales" AndAlso CStr(r.Cells(5).Value) = billNo.ToString())
            Assert.NotNull(row)
            grid.CurrentCell = row.Cells(1)
            Pump(0.3)
            Assert.Equal(200D, CDec(Val(settle.SettleAmt.Text)))
            settle.SettleAmt.Text = "60"
            settle.AddSettleBtn.PerformClick()
            Pump(0.5)
        Finally
            If settle.Visible Then settle.Close()
            If frm.Visible Then frm.Close()
            Pump(0.5)
        End Try
        Dim bv = VTable("SELECT SettledVCName, SettledVCNo, SettleAmount FROM BVSettle WHERE MasterVoucher = 'Sales Return' AND MasterVCNo = @p0 AND Branch = @p1", returnNo.ToString(), Branch)
        Assert.True(bv.Rows.Count = 1, "no settlement saved: " & String.Join(" | ", Messages))
        Assert.Equal("Sales", CStr(bv.Rows(0)(0)))
        Assert.Equal(billNo.ToString(), CStr(bv.Rows(0)(1)).Trim())
        Assert.Equal(60D, CDec(bv.Rows(0)(2)))
        Dim led = VTable("SELECT LedSettledAmt, LedBalanceAmt, LedStatus FROM LedgerMainTBL WHERE LedLedgerName = @p0 AND LedVoucherName = 'Sales' AND LedVoucherNumber = @p1 AND LedBranch = @p2", party, billNo, Branch)
        Assert.Equal(60D, CDec(led.Rows(0)(0)))
        Assert.Equal(140D, CDec(led.Rows(0)(1)))
        Assert.Equal("Non Settled", CStr(led.Rows(0)(2)))
    End Sub

    ' Show Profit (F1) of the voucher screen: with Based On Last Purchase Cost checked, the window
    ' activated again still shows the line's last purchase cost, not its landed cost.
    <Fact>
    Public Sub ShowProfitKeepsTheCheckedCostWhenActivatedAgain()
        Dim item = NewItem(40, 100)
        VExec("UPDATE ItemHeadTbl SET ItemLastCost = 30, ItemLandingCost = 45 WHERE ItemName = @p0", item)
        StockIn(item, 10)
        Dim frm = OpenSales()
        Dim profit = Global.DordaFen.My.MyProject.Forms.ShowProfitFrm
        Try
            AddLine(frm, item, 2)
            frm.ShowProfitF1ToolStripMenuItem.PerformClick()
            Pump(0.5)
            profit.RadioButton2.Checked = True
            Assert.Equal(30D, CDec(profit.DataGridView1.Rows(0).Cells(2).Value))
            ' Without a window manager (Xvfb) the form is not activated again when the focus comes
            ' back: the activation is raised as a window manager would.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(profit, {EventArgs.Empty})
            Assert.Equal(30D, CDec(profit.DataGridView1.Rows(0).Cells(2).Value))
        Finally
            profit.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class

