' The on-screen number pads and keyboards of the POS rate, POS discount and quick item screens,
' each used as a user does.
Public Class OnScreenKeypadTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    Private Shared Sub Keys(pad As Control, ParamArray keys As String())
        For Each k In keys
            pad.Controls.OfType(Of Button)().First(Function(b) String.Equals(b.Text, k, StringComparison.OrdinalIgnoreCase)).PerformClick()
        Next
    End Sub

    ' A tap into the box: it takes the focus and raises Enter (a window of Xvfb without a window
    ' manager does not get the focus from Focus(), so Enter is raised as the tap raises it). A box
    ' that holds the focus from the start got it without Enter on Mono: the focus leaves it first.
    Private Shared Sub Tap(box As Control)
        If box.Focused Then box.Parent.SelectNextControl(box, True, True, True, True)
        box.Focus()
        If Not box.Focused Then
            GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
        End If
    End Sub

    ' RatePOSFrm.NumberPad: the price of a POS line is keyed on 001's number pad and set on the line.
    <Fact>
    Public Sub PriceKeyedOnRateNumberPadIsSetOnThePosLine()
        Dim item = NewItem(40, 100)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(frm, item, 2)
            frm.PriceBtn.PerformClick()
            Pump(0.5)
            Dim rate = Forms.RatePOSFrm
            Assert.True(rate.Visible)
            Keys(rate.NumberPadPanel, "1", "2", "7", "⌫", "5", ".", "5")
            Assert.Equal("125.5", rate.UnitPriceTxt.Text)
            rate.RadioButton1.Checked = True
            rate.RateBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(125.5D, CDec(frm.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value))
        Finally
            If Forms.RatePOSFrm.Visible Then Forms.RatePOSFrm.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' RatePOSFrm: a second point keyed by mistake; the line takes the price up to it.
    <Fact>
    Public Sub PriceKeyedWithASecondPointIsSetUpToIt()
        Dim item = NewItem(40, 100)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(frm, item, 2)
            frm.PriceBtn.PerformClick()
            Pump(0.5)
            Dim rate = Forms.RatePOSFrm
            Keys(rate.NumberPadPanel, "1", "2", ".", "5", ".", "5")
            rate.RadioButton1.Checked = True
            rate.RateBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(12.5D, CDec(frm.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value))
        Finally
            If Forms.RatePOSFrm.Visible Then Forms.RatePOSFrm.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' DiscountPOSFrm.NumberPad: a bill discount amount keyed on 001's number pad goes to the voucher.
    <Fact>
    Public Sub DiscountKeyedOnNumberPadGoesToTheBill()
        Dim item = NewItem(40, 100)
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Try
            AddLine(frm, item, 1)
            frm.DiscountBTN.PerformClick()
            Pump(0.5)
            Dim disc = Forms.DiscountPOSFrm
            Assert.True(disc.Visible)
            Assert.Equal("Discount on Total", disc.ComboBox2.Text)
            Keys(disc.NumberPadPanel, "1", "5", "C", "1", "2")
            Assert.Equal("12", disc.UnitPriceTxt.Text)
            disc.RadioButton2.Checked = True
            disc.RateBtn.PerformClick()
            Pump(0.5)
            Assert.False(disc.Visible)
            Assert.Equal("12", frm.DiscountAmtCon.Text)
        Finally
            If Forms.DiscountPOSFrm.Visible Then Forms.DiscountPOSFrm.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

    ' QuickNewItemFrm.Keyboard: the item's name and sale rate typed on 001's on-screen keyboard in
    ' the quick item form opened from the POS voucher (caps on at start, shift for one key).
    <Fact>
    Public Sub ItemNameAndRateTypedOnQuickItemKeyboard()
        Dim frm = OpenVoucher(Function(m) m.POSToolStripMenuItem, "POS")
        Dim quick = Forms.QuickNewItemFrm
        Try
            frm.CreateItemBtn.PerformClick()
            Pump(0.5)
            Assert.True(quick.Visible)
            Tap(quick.ItemNameTxt)
            Pump(0.2)
            Keys(quick.KeyBoardPanel, "T", "E", "A", "Space", "Caps", "Shift", "c", "u", "p", "x", "Backspace")
            Assert.Equal("TEA Cup", quick.ItemNameTxt.Text)
            Tap(quick.SalesRateTxt)
            Pump(0.2)
            Keys(quick.KeyBoardPanel, "Clear", "2", "5", ".", "5")
            Assert.Equal("25.5", quick.SalesRateTxt.Text)
        Finally
            quick.Close()
            frm.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
