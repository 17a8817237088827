' Area C: routes to a saved voucher that go around the voucher screen's own search (C14): the
' main window's "Voucher Search" button opens the advanced voucher search (AdvVoucherSearchFrm),
' and a double-click on a found line opens that voucher in the voucher screen.
Public Class VoucherRoutesTests

    ' C14: a saved Sales voucher is found by its party in the main window's Voucher Search and
    ' double-clicked: the voucher screen opens it for altering with its number, party and line.
    <Fact>
    Public Sub SavedVoucherIsFoundThroughMainVoucherSearchAndOpened()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            AddLine(frm, item, 2)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
        Finally
            frm.Close()
            Pump(0.5)
        End Try
        Dim number = CInt(SavedHeads("Sales", party).Rows(0)("MSInvNo"))

        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim main = forms.MdiMainFrm
        Dim search = forms.AdvVoucherSearchFrm
        Try
            main.Button4.PerformClick()
            Pump(3, Function() search.Visible)
            Assert.True(search.Visible, "search not opened: " & String.Join(" | ", Messages))
            search.ItemSearchModeComboBox.Text = "Party"
            search.SearchText2.Text = party
            Dim grid = search.TransactionsTBLDataGridView
            Pump(3, Function() grid.RowCount > 0)
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = "Sales" AndAlso CStr(r.Cells(1).Value) = number.ToString())
            Assert.True(row IsNot Nothing, "voucher not listed: " & String.Join(" | ", Messages))
            grid.CurrentCell = row.Cells(2)
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
            frm = forms.MainTransaction2
            Pump(8, Function() frm.Visible AndAlso frm.Alter.Checked AndAlso frm.PartyMain.Text = party AndAlso frm.TransactionsTBLDataGridView.RowCount > 0)
            Assert.True(frm.Alter.Checked, "voucher not loaded for altering: " & String.Join(" | ", Messages) & " / " & String.Join(" | ", Errors))
            Assert.Equal("Sales", frm.TittleHead.Text)
            Assert.Equal(number.ToString(), frm.VcNoTxt.Text)
            Assert.Equal(party, frm.PartyMain.Text)
            Assert.Equal(1, frm.TransactionsTBLDataGridView.RowCount)
        Finally
            If search.Visible Then search.Close()
            If forms.MainTransaction2.Visible Then forms.MainTransaction2.Close()
            Pump(0.5)
        End Try
    End Sub

End Class
