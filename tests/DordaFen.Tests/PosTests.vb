' Area I (POS counter, shifts and restaurant): the cashier's shift, tenders and Z-report, the day
' summary and counter closing, KOT orders and their billing, driven through the program's own forms.
Public Class PosTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' Closes the user's shifts left open by earlier runs, so the shift screen starts with none open.
    Private Shared Sub CloseOpenShifts()
        VExec("UPDATE Shifts SET Status = 'Closed', ClosingDate = OpeningDate WHERE UserName = @p0 AND Status = 'Open'", User)
    End Sub

    ' The main window with its side buttons in view: the classic home opens the Sales voucher at
    ' start and hides the main window; the voucher is closed and the window shown again.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        Pump(2, Function() Forms.MainTransaction2.Visible)
        If Forms.MainTransaction2.Visible Then Forms.MainTransaction2.Close() : Pump(0.5)
        main.Show()
        Messages.Clear()
        Return main
    End Function

    ' The counter's cash ledger, shown as mode of payment, so the shift counts a tender for it.
    Private Const CounterCash As String = "Counter Cash"

    Private Shared Sub EnsureCounterCash()
        VExec("IF NOT EXISTS (SELECT 1 FROM LedgerHeadTbl WHERE LedName = @p0) INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus, DisplayMOP) VALUES (@p0, 'Cash-in-Hand', 'Cash-in-Hand', 'CashOrBank', 'Active', '', 'Enable')", CounterCash)
    End Sub

    Private Shared Sub Keys(pad As Control, ParamArray keys As String())
        For Each k In keys
            pad.Controls.Cast(Of Control)().OfType(Of Button)().First(Function(b) b.Text = k).PerformClick()
        Next
    End Sub

    ' I1: the cashier opens a shift with an opening tender counted on the number pad, continues it
    ' later, and closes it.
    <Fact>
    Public Sub ShiftIsOpenedWithTenderContinuedAndClosed()
        CloseOpenShifts()
        EnsureCounterCash()
        Dim main = OpenMain()
        main.ShiftBtn.PerformClick()
        Pump(1)
        Dim frm = Forms.ShiftFrm
        Try
            frm.OpenShiftBtn.PerformClick()
            Pump(0.5)
            Dim shiftId = CInt(frm.ShiftIDLabel1.Text)
            Assert.True(shiftId > 0)
            Dim row = frm.ShiftTenderTblDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(2).Value) = CounterCash)
            frm.ShiftTenderTblDataGridView.CurrentCell = row.Cells(3)
            Keys(frm.NumberPadPanel, "2", "5", "0", ".", "5")
            frm.ContinueBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(CStr(shiftId), main.ShiftTXT.Text)
            Dim tender = VTable("SELECT TOpening, TShiftUser FROM ShiftTenderTbl WHERE TShiftID = @p0 AND TMopAccounts = @p1", shiftId, CounterCash)
            Assert.Equal(250.5D, CDec(tender.Rows(0)("TOpening")))
            Assert.Equal("Open", CStr(VTable("SELECT Status FROM Shifts WHERE ShiftID = @p0", shiftId).Rows(0)(0)))

            main.ShiftTXT.Text = ""
            main.ShiftBtn.PerformClick()
            Pump(1)
            frm = Forms.ShiftFrm
            frm.ContinueShiftBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(CStr(shiftId), main.ShiftTXT.Text)

            main.ShiftBtn.PerformClick()
            Pump(1)
            frm = Forms.ShiftFrm
            frm.CloseShiftBtn.PerformClick()
            Pump(0.5)
            Assert.Equal("", main.ShiftTXT.Text)
            Dim shift = VTable("SELECT Status, ClosingDate FROM Shifts WHERE ShiftID = @p0", shiftId)
            Assert.Equal("Closed", CStr(shift.Rows(0)("Status")))
            Assert.False(IsDBNull(shift.Rows(0)("ClosingDate")))
        Finally
            If frm.Visible Then frm.Close()
            Pump(0.3)
        End Try
    End Sub

    ' I1: a shift closed on the shift screen while the POS voucher is open leaves the voucher
    ' without it, so its next sale is not posted to the closed shift.
    <Fact>
    Public Sub ClosedShiftIsNotLeftOnTheOpenVoucher()
        CloseOpenShifts()
        EnsureCounterCash()
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim main = Forms.MdiMainFrm
        Try
            main.ShiftBtn.PerformClick()
            Pump(1)
            Forms.ShiftFrm.OpenShiftBtn.PerformClick()
            Pump(0.5)
            Dim shiftId = Forms.ShiftFrm.ShiftIDLabel1.Text
            Forms.ShiftFrm.ContinueBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(shiftId, frm.ShiftTXT.Text)
            main.ShiftBtn.PerformClick()
            Pump(1)
            Forms.ShiftFrm.CloseShiftBtn.PerformClick()
            Pump(0.5)
            Assert.Equal("Closed", CStr(VTable("SELECT Status FROM Shifts WHERE ShiftID = @p0", CInt(shiftId)).Rows(0)(0)))
            Assert.Equal("", frm.ShiftTXT.Text)
        Finally
            If Forms.ShiftFrm.Visible Then Forms.ShiftFrm.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' C2: a sale at the POS counter (Transactions > POS): an item line and a customer, paid in cash;
    ' the line goes out of stock at the retail price and the bill is saved as a cash sale.
    <Fact>
    Public Sub PosSaleIsSavedWithLineAndCashPayment()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(frm, item, 2)
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim lines = SavedLines("POS", party)
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(item, CStr(lines.Rows(0)("MItemName")))
        Assert.Equal(100D, CDec(lines.Rows(0)("MRate")))
        Assert.Equal(2D, CDec(lines.Rows(0)("MQtyOUT")))
        Dim head = SavedHeads("POS", party)
        Assert.Equal(1, head.Rows.Count)
        Assert.Equal(200D, CDec(head.Rows(0)("MSNetTotal")))
        Assert.Equal("Cash", CStr(head.Rows(0)("MSModeOfPayment")))
    End Sub

    ' C2 / I1: with Compulsory Tender allowed and no shift open, Add on the POS voucher opens the
    ' tender screen (ZReportPOS) instead of adding the item; the cashier picks Shift 1, opens it,
    ' counts the notes of the opening tender, enters the bank amount and saves: the shift row holds
    ' the opening tender and the shift is the one in use. Later the shift is closed on the same
    ' screen with its closing tender, which the row then holds too, and the Z summary totals the shift's sales.
    ' A second shift of the day then opens and closes with its own count and sales.
    <Fact>
    Public Sub CompulsoryTenderOpensShiftWithOpeningTender()
        VExec("DELETE FROM ZPOSReport WHERE ZUser = @p0 AND ZBranch = @p1 AND Zdate = @p2", User, Branch, Date.Today)
        VExec("DELETE FROM TransactionSingleTBL WHERE MSUser = @p0 AND MSMOPCashAccount LIKE 'Till %'", User)
        Dim item = NewItem(40, 100)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim main = Forms.MdiMainFrm
        Dim tender = main.CompolsoryTenderTxt.Text
        Dim shiftRule = main.CompolsoryShiftTxt.Text
        Dim z As ZReportPOS = Nothing
        Try
            main.CompolsoryTenderTxt.Text = "Allow"
            main.CompolsoryShiftTxt.Text = ""
            main.ShiftTXT.Text = ""
            frm.ItemSearchModeComboBox.Text = "Item Name Search"
            frm.SearchText2.Text = item
            frm.AddBtn.PerformClick()
            Assert.True(Pump(3, Function() Forms.ZReportPOS.Visible))
            z = Forms.ZReportPOS
            Assert.Equal(0, frm.TransactionsTBLDataGridView.RowCount)
            Assert.Equal(User, z.ComboBox1.Text)

            z.Shift1Btn.PerformClick()
            Pump(0.3)
            Assert.Equal("Shift 1", z.ShiftLBL.Text)
            z.Button3.PerformClick()
            Pump(0.3)
            Assert.Same(z.TabPage2, z.TabControl1.SelectedTab)
            Assert.True(z.Openradio.Checked)

            z.Currency01.Text = "100"
            z.Qty01.Text = "2"
            z.Currency02.Text = "50"
            z.Qty02.Text = "1"
            Assert.Equal(250D, CDec(z.ZOpeningCashTextBox.Text))
            z.ZOpeningBankTextBox.Text = "30"
            Messages.Clear()
            Using AnswerYes()
                z.doneBtn.PerformClick()
                Pump(2, Function() Not z.Visible)
            End Using
            Assert.Contains("are you sure? ", Messages)
            Assert.False(z.Visible)
            Assert.Equal("Shift 1", main.ShiftTXT.Text)
            Dim row = VTable("SELECT ZShift, ZOpeningCash, ZOpeningBank, ZOpeningSave, ZClosingSave FROM ZPOSReport WHERE ZUser = @p0 AND ZBranch = @p1 AND Zdate = @p2", User, Branch, Date.Today)
            Assert.Equal(1, row.Rows.Count)
            Assert.Equal("Shift 1", CStr(row.Rows(0)("ZShift")))
            Assert.Equal(250D, CDec(row.Rows(0)("ZOpeningCash")))
            Assert.Equal(30D, CDec(row.Rows(0)("ZOpeningBank")))
            Assert.Equal("Save", CStr(row.Rows(0)("ZOpeningSave")))
            Assert.True(IsDBNull(row.Rows(0)("ZClosingSave")) OrElse CStr(row.Rows(0)("ZClosingSave")) = "")
            ' Two cash sales of the shift, paid into one till account.
            Dim till = "Till " & Guid.NewGuid().ToString("N").Substring(0, 8)
            For Each amount In {100D, 15D}
                VExec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSUser, MSShift, MSDate, MSNetTotal, MSMOPCashAmt, MSMOPBankAmt, MSMOPCreditAmt, MSMOPCashAccount, MSMOPBankAccount, MSMOPCreditAccount) " &
                      "VALUES ('POS', 'Sales', @p0, @p1, 'Shift 1', @p2, @p3, @p3, 0, 0, @p4, '<Default>', '<Default>')", Branch, User, Date.Today, amount, till)
            Next

            ' Closing: the Z-report button of the voucher opens the screen again; Shift 1 is closed
            ' with its counted closing tender and the Z-report is worked out.
            frm.ZrptBtn.PerformClick()
            Assert.True(Pump(3, Function() Forms.ZReportPOS.Visible))
            z = Forms.ZReportPOS
            z.Shift1Btn.PerformClick()
            Pump(0.3)
            Assert.Equal("Save", z.ZOpeningSaveLabel1.Text)
            z.Button1.PerformClick()
            Pump(0.3)
            Assert.True(z.CloseRadio.Checked)
            z.Currency01.Text = "100"
            z.Qty01.Text = "3"
            Assert.Equal(300D, CDec(z.ZClosingCashTextBox.Text))
            z.ZClosingBankTextBox.Text = "40"
            Using AnswerYes()
                z.doneBtn.PerformClick()
                Pump(1)
            End Using
            Assert.Equal(2, z.TabControl1.SelectedIndex)
            row = VTable("SELECT ZOpeningCash, ZClosingCash, ZClosingBank, ZClosingSave, ZClosingTime FROM ZPOSReport WHERE ZUser = @p0 AND ZBranch = @p1 AND Zdate = @p2", User, Branch, Date.Today)
            Assert.Equal(1, row.Rows.Count)
            Assert.Equal(250D, CDec(row.Rows(0)("ZOpeningCash")))
            Assert.Equal(300D, CDec(row.Rows(0)("ZClosingCash")))
            Assert.Equal(40D, CDec(row.Rows(0)("ZClosingBank")))
            Assert.Equal("Save", CStr(row.Rows(0)("ZClosingSave")))
            Assert.NotEqual("", CStr(row.Rows(0)("ZClosingTime")))
            ' The Z summary totals the shift's sales per payment account.
            Dim tillRow = z.MOPSummaryDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Equals(r.Cells(0).Value, till))
            Assert.Equal(115D, CDec(tillRow.Cells(1).Value))
            z.CloseBtn.PerformClick()
            Pump(0.5)
            Assert.Equal("", main.ShiftTXT.Text)

            ' Shift 2 of the same day (Shift 1 ▸ Shift 2) opens with its own count and closes with
            ' its own sale, apart from Shift 1's figures.
            frm.ZrptBtn.PerformClick()
            Assert.True(Pump(3, Function() Forms.ZReportPOS.Visible))
            z = Forms.ZReportPOS
            z.Shift1Btn.PerformClick()
            z.Shift2Btn.PerformClick()
            z.Button3.PerformClick()
            Assert.True(z.Openradio.Checked)
            z.Currency01.Text = "100"
            z.Qty01.Text = "1"
            z.ZOpeningBankTextBox.Text = "20"
            Using AnswerYes()
                z.doneBtn.PerformClick()
                Pump(2, Function() Not z.Visible)
            End Using
            Assert.Equal("Shift 2", main.ShiftTXT.Text)
            Dim till2 = "Till " & Guid.NewGuid().ToString("N").Substring(0, 8)
            VExec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSUser, MSShift, MSDate, MSNetTotal, MSMOPCashAmt, MSMOPBankAmt, MSMOPCreditAmt, MSMOPCashAccount, MSMOPBankAccount, MSMOPCreditAccount) " &
                  "VALUES ('POS', 'Sales', @p0, @p1, 'Shift 2', @p2, 60, 60, 0, 0, @p3, '<Default>', '<Default>')", Branch, User, Date.Today, till2)
            frm.ZrptBtn.PerformClick()
            Assert.True(Pump(3, Function() Forms.ZReportPOS.Visible))
            z = Forms.ZReportPOS
            z.Shift1Btn.PerformClick()
            z.Shift2Btn.PerformClick()
            z.Button1.PerformClick()
            Assert.True(z.CloseRadio.Checked)
            z.Currency01.Text = "100"
            z.Qty01.Text = "2"
            z.ZClosingBankTextBox.Text = "20"
            Using AnswerYes()
                z.doneBtn.PerformClick()
                Pump(1)
            End Using
            row = VTable("SELECT ZOpeningCash, ZOpeningBank, ZClosingCash, ZClosingBank, ZClosingSave FROM ZPOSReport WHERE ZUser = @p0 AND ZBranch = @p1 AND Zdate = @p2 AND ZShift = 'Shift 2'", User, Branch, Date.Today)
            Assert.Equal(1, row.Rows.Count)
            Assert.Equal({100D, 20D, 200D, 20D}, Enumerable.Range(0, 4).Select(Function(i) CDec(row.Rows(0)(i))).ToArray())
            Assert.Equal("Save", CStr(row.Rows(0)("ZClosingSave")))
            Assert.Equal(60D, CDec(z.MOPSummaryDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Equals(r.Cells(0).Value, till2)).Cells(1).Value))
            Assert.DoesNotContain(z.MOPSummaryDataGridView.Rows.Cast(Of DataGridViewRow)(), Function(r) Equals(r.Cells(0).Value, till))
            ' Opening 100 + bank 20 + the shift's cash sale 60.
            Assert.Equal(180D, CDec(z.ZCollectionSysLabel1.Text))
            z.CloseBtn.PerformClick()
            Pump(0.5)
            Assert.Empty(Errors)
        Finally
            main.CompolsoryTenderTxt.Text = tender
            main.CompolsoryShiftTxt.Text = shiftRule
            main.ShiftTXT.Text = ""
            If z IsNot Nothing AndAlso z.Visible Then z.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' I1: the Z summary lists a sales return of the shift under its cash account, with the
    ' returned amount in the return column.
    <Fact>
    Public Sub ZSummaryListsAReturnUnderItsCashAccount()
        Dim day = New Date(2002, 1, 1).AddDays(New Random().Next(3000))
        Dim till = "Till " & Guid.NewGuid().ToString("N").Substring(0, 8)
        VExec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSUser, MSShift, MSDate, MSNetTotal, MSMOPCashAmt, MSMOPBankAmt, MSMOPCreditAmt, MSMOPCashAccount, MSMOPBankAccount, MSMOPCreditAccount) " &
              "VALUES ('POS Return', 'Sales Return', @p0, @p1, 'Shift 1', @p2, 20, 20, 0, 0, @p3, '<Default>', '<Default>')", Branch, User, day, till)
        OpenMain()
        Dim z = Forms.ZReportPOS
        Try
            z.Show()
            z.TabControl1.SelectedIndex = 2
            Pump(0.5)
            z.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Forms.Form1.DTConText.Text
            z.TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(z.DordaFenDBDataSet.TransactionSingleTBL, Branch, User, "Shift 1", day, day)
            z.TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'"
            z.TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'"
            z.SummaryBTN.PerformClick()
            Dim row = z.MOPSummaryDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Equals(r.Cells(0).Value, till))
            Assert.Equal(20D, CDec(row.Cells(2).Value))
        Finally
            z.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
