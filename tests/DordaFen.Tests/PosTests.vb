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
        EnsureVoucherTitles()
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

End Class
