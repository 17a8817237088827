' Copies chosen lines from a source voucher shown on this form into the voucher open in
' MainTransaction2, then saves this form's lines and header. The click handler makes two passes
' over TransactionsTBLDataGridView1, and both are driven by moving TransactionsTBLBindingSource so
' that CurrentRow follows the pass. The first pass refreshes each line's costs from the item or
' conversion record, rebuilds its discount, tax and total cells, and turns the count of marked
' lines into a status. The second pass adds each line marked Imported to the target grid.
' Afterwards the handler carries header references, narration and rounding across, sums the target
' grid into its total boxes, formats those totals, writes the status to the source header and
' updates both tables. The first pass must finish before the second, because the copy reads the
' recomputed cells and the status that the first pass leaves behind.
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three gates run in turn before anything changes: the admin check, the visibility of the
    ''' target form, then the return-voucher and stock location checks. VB's And evaluates both
    ''' operands, so the role label on MdiMainFrm is read even when the box is unticked.
    ''' </summary>
    Private Sub ImportAgainBtn_Click(sender As Object, e As EventArgs) Handles ImportAgainBtn.Click
        ' Import runs only when CheckBox1 is ticked and the role label reads "Admin".
        If CheckBox1.Checked = True And MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' When MainTransaction2 is hidden the click does nothing at all and shows no message,
            ' since this If has no Else branch.
            If MainTransaction2.Visible = True Then
                ' Return vouchers are refused, so their lines have to be entered by hand.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    ' This path leaves the target voucher, the source grid and the database as
                    ' they were.
                    MsgBox("Please add returned items manually")
                Else
                    ' Source and target must share a stock location; otherwise nothing is changed.
                    If MSStkLocationTextBox.Text = MainTransaction2.StkLocCombo.Text Then
                        ' Currency and its rate come from the source voucher header so the copied
                        ' amounts keep the currency they were entered in.
                        MainTransaction2.CurrCMB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value
                        ' The rate is only placed on the target header. The line recalculation
                        ' below does not read CurrAmountTextBox, so line amounts are not rescaled
                        ' by it here.
                        MainTransaction2.CurrAmountTextBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(11).Value

                        ' Only the text "Home Currency" turns conversion off, and any other
                        ' currency turns it on.
                        If MainTransaction2.CurrCMB.Text = "Home Currency" Then
                            MainTransaction2.CurrConvCheck.Checked = False
                        Else
                            MainTransaction2.CurrConvCheck.Checked = True
                        End If
                        ' Counters restart on each click so the status reflects only this run.
                        importcountlbl.Text = 0
                        nonimportcountlbl.Text = 0
                        Dim c As Integer
                        ' c is one more than the row count and the loop runs to c - 1, so each row
                        ' is visited exactly once. Rows are reached through the binding source
                        ' position, not by index.
                        c = TransactionsTBLDataGridView1.RowCount + 1
                        ' The loop reads and writes CurrentRow, so it depends on the grid's
                        ' current row following TransactionsTBLBindingSource. MoveFirst here and
                        ' MoveNext at the end of each pass keep the two in step.
                        TransactionsTBLBindingSource.MoveFirst()
                        ' With an empty source grid c is 1, and the range 1 To 0 runs no passes.
                        ' StatusTxt then keeps the text it held before this click, and that text
                        ' decides the branch after the loop.
                        For i = 1 To Val(c) - 1 Step 1
                            ' Lines with unit conversion take their costs from the conversion
                            ' record for the item code and main unit. Other lines take them from
                            ' the item record.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                                ' The cost values below are read from text boxes, not from the
                                ' filtered rows. They belong to this line only when those boxes
                                ' follow this filter.
                                UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'and ConvMainUnit ='" & TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value & "'"
                                ' Val reads the leading numeric part of each box's text and gives
                                ' 0 when there is none. Cells 50, 123, 125 and 127 receive cost,
                                ' last cost, average cost and landing cost in that order in both
                                ' branches, so later steps read the same cells whichever record
                                ' supplied them.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ConvCostPriceTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ConvLastCostTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ConvAverageCostTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ConvLandingCostTextBox.Text)
                            Else
                                ' For item code A1 the filter reads ItemCode = 'A1'. Unlike the
                                ' conversion branch, the unit in cell 20 plays no part, so one
                                ' item record serves every unit of the item.
                                ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'"
                                TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ItemCostRateTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ItemLastCostTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ItemAverageCostTextBox.Text)
                                TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ItemLandingCostTextBox.Text)
                            End If
                            ' A zero percentage leaves the stored discount amount in cell 33 as it
                            ' is. Otherwise the amount is rebuilt from cell 31, for example 200 at
                            ' 5 percent gives 10.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value <> "0" Then
                                ' Cell 33 must be final before cell 34 is taken from it below.
                                ' Cell 46 multiplies cell 33 by cell 28, which shows that cell 33
                                ' is a per-unit amount, the same as cell 31.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value / 100
                            End If
                            ' Cell 34 is the per-unit taxable value: the price less discount, or
                            ' zero when the line carries no tax. With a tax type other than VAT or
                            ' GST it keeps its stored value.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                                ' Under VAT the single rate in cell 27 decides whether the line is
                                ' taxable.
                                If TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value = "0" Then
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                                Else
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)
                                End If
                            End If
                            ' This is a separate If rather than an ElseIf. The label cannot read
                            ' both VAT and GST, so at most one of the two blocks sets cell 34.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                                ' Under GST the line counts as untaxed only when the four
                                ' component rates in cells 37, 39, 41 and 43 give zero together.
                                Dim WholeTax As String
                                ' The four values are combined into one String only for the zero
                                ' test below. The result is never stored on the row.
                                WholeTax = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                                ' Val turns the stored text back into a number, and comparing a
                                ' number with "0" is numeric, so a total such as 0.0 also counts
                                ' as zero.
                                If Val(WholeTax) = "0" Then
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                                Else
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)
                                End If
                            End If
                            ' Every amount from here on is built from cells 33 and 34, so these
                            ' steps must stay after those two are set. Worked line: price 200 in
                            ' cell 31, 5 percent discount giving 10, cell 28 of 3 and rate 5 under
                            ' VAT. That gives cell 35 = 190 * 5 / 100 = 9.5 and cell 36 = 200 - 10
                            ' + 9.5 = 199.5.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value / 100
                            ' On an untaxed line cells 34 and 35 are zero, so cell 36 still equals
                            ' price less discount, for example 200 - 10 + 0 = 190.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value)
                            ' Component taxes are worked out from cell 34 whatever the tax type,
                            ' and so is cell 35 from cell 27. A rate left in a column of the other
                            ' scheme still adds to the tax total in cell 48.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value / 100)
                            ' Cells 38 to 44 already include cell 28, unlike the per-unit cell 35.
                            ' For example, cell 34 of 190, cell 28 of 3 and a rate of 9 in cell 39
                            ' give cell 40 = 190 * 3 * 9 / 100 = 51.3.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value / 100)
                            TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value / 100)
                            ' Cell 44 is built the same way from the rate in cell 43, and
                            ' CessTotal later sums it across the target grid.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value / 100)
                            ' Line totals are per-unit values times cell 28. Continuing the
                            ' example: cell 45 = 600, cell 46 = 30, cell 47 = 570, cell 48 = 9.5 *
                            ' 3 = 28.5 plus any component taxes, and cell 49 = 600 - 30 + 28.5 =
                            ' 598.5.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            ' Only cell 35 is multiplied by cell 28 here. The component taxes are
                            ' added as they are, because they already hold line amounts.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value _
                                + TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value)
                            TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value)
                            ' A line with no taxable total puts its whole net amount in cell 107,
                            ' which feeds the non-taxable total later. A taxed line puts zero
                            ' there, so each line lands in exactly one of the two totals.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = 0 Then
                                ' Example of an untaxed line: cell 31 of 200, a discount of 10 and
                                ' cell 28 of 3 give cell 47 = 0 and cell 49 = 600 - 30 + 0 = 570.
                                ' Cell 107 therefore becomes 570, and the line counts toward
                                ' NonTaxableTxt.
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                            Else
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = 0
                            End If
                            ' This reads cell 50 as just refreshed above, so the cost refresh has
                            ' to stay ahead of it. With cost 150: cell 54 = 200 - 150 - 10 = 40,
                            ' cell 55 = 40 * 3 = 120, and cell 79 = 150 * 3 = 450.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                            ' Cell 54 goes negative when cost and discount together exceed the
                            ' price, for example 100 - 90 - 15 = -5, and cell 55 then carries -5
                            ' times cell 28.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                            Dim selectimport As String
                            ' Cell 62 holds the selection marker, and only "Imported" lines are
                            ' copied in the second pass. Rows with any other value are counted in
                            ' neither total.
                            selectimport = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                            If selectimport = "Imported" Then
                                importcountlbl.Text = Val(importcountlbl.Text) + 1
                            End If
                            ' nonimportcountlbl is shown for information only. The status tests
                            ' below read just the imported count and the row count.
                            If selectimport = "Non Imported" Then
                                nonimportcountlbl.Text = Val(nonimportcountlbl.Text) + 1
                            End If
                            ' The status is rechecked after every row, and the later checks
                            ' override the earlier ones. After the last row it is "STOPE" when no
                            ' row is marked Imported and "Imported" when every row is. It is
                            ' "Partially Imported" when some rows, but not all, are marked
                            ' Imported.
                            If Val(importcountlbl.Text) > 0 Then
                                StatusTxt.Text = "Partially Imported"
                            End If
                            If Val(importcountlbl.Text) = 0 Then
                                StatusTxt.Text = "STOPE"
                            End If
                            Dim countrowgrid As String
                            countrowgrid = TransactionsTBLDataGridView1.RowCount
                            ' Example with 5 rows, 3 of them marked: after the last row the import
                            ' count is 3, so the status is Partially Imported, and since 3 differs
                            ' from 5 it stays that way. With all 5 marked, the count reaches 5 on
                            ' the last row and the status becomes Imported.
                            If Val(countrowgrid) = Val(importcountlbl.Text) Then
                                StatusTxt.Text = "Imported"
                            End If
                            ' The position must advance after every write to CurrentRow for this
                            ' row, or the next pass would work on the same row again.
                            TransactionsTBLBindingSource.MoveNext()
                        Next
                        ' "STOPE" means no line was chosen, and then nothing is copied or saved.
                        If StatusTxt.Text = "STOPE" Then
                            ' The message is the only outcome here. The cells recomputed in the
                            ' first pass stay edited in the grid but are not saved, since the
                            ' updates sit in the other branch.
                            MsgBox("Please Select Items.")
                        End If
                        If Not StatusTxt.Text = "STOPE" Then
                            Dim d As Integer
                            d = TransactionsTBLDataGridView1.RowCount + 1
                            ' The first pass moved the binding source forward row by row, so it is
                            ' rewound before the copy pass reads CurrentRow again.
                            TransactionsTBLBindingSource.MoveFirst()

                            For j = 1 To Val(d) - 1 Step 1
                                ' Rows not marked Imported are passed over, but the MoveNext at
                                ' the end of the pass still runs for them.
                                If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" Then
                                    ' The new row is made current in the target grid, so
                                    ' every CurrentRow write below goes to that row.
                                    SelectNewRow(MainTransaction2.TransactionsTBLDataGridView, MainTransaction2.TransactionsTBLBindingSource.AddNew())
                                    ' Header fields come from the target voucher, not the source,
                                    ' so the copied line belongs to the open voucher.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(1).Value = MainTransaction2.TittleHead.Text
                                    ' The voucher type is read from MdiMainFrm rather than from
                                    ' MainTransaction2, so the copied line takes whatever type the
                                    ' main form shows at click time.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(3).Value = MainTransaction2.VcNoTxt.Text
                                    ' Party, tax number and reference come from the target header,
                                    ' so source cells 4 to 6 are not carried to the new line.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(4).Value = MainTransaction2.PartyMain.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(5).Value = MainTransaction2.TaxNoTXT.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(6).Value = MainTransaction2.ReferMain.Text
                                    ' The date is stored as the picker's DateTime value, while the
                                    ' time in the next cell is stored as text.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(7).Value = MainTransaction2.DatePicMain.Value
                                    ' HH is the 24-hour hour, so 14:30 and 02:30 are stored
                                    ' apart.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(8).Value = (MainTransaction2.TimePicMain.Value).ToString("HH:mm")
                                    ' Price list, employee and payment mode also follow the
                                    ' target, so the source's values in cells 9 to 11 are not
                                    ' carried over.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(9).Value = MainTransaction2.PricelistCombo.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(10).Value = MainTransaction2.EmployeeTxt.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                                    ' Every copied line gets the literal "User" in cell 12,
                                    ' whatever the logged-in role. The role label was checked only
                                    ' at the top.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(12).Value = "User"
                                    ' The branch comes from MdiMainFrm's label, so cell 13 of the
                                    ' source line is not carried across.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(13).Value = MdiMainFrm.branchlbl.Text

                                    ' Serial numbers in cell 14 are rewritten for every row of the
                                    ' target grid after each added line. This keeps them running 1
                                    ' to n with no gaps.
                                    Dim l = 0
                                    Dim k As Integer
                                    ' k is the last row index, and the count includes the row just
                                    ' added. With 3 rows k is 2, and rows 0, 1 and 2 receive 1, 2
                                    ' and 3.
                                    k = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                    l = 0
                                    Do While l <= k
                                        MainTransaction2.TransactionsTBLDataGridView.Rows(l).Cells(14).Value = l + 1
                                        l = l + 1
                                    Loop
                                    ' Cells 15 to 64 are copied index for index, so both grids
                                    ' must keep the same column order. A column added or moved in
                                    ' only one of them shifts every value after it.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(15).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(15).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(16).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(16).Value
                                    ' Cell 17 is the item code that the first pass used to pick
                                    ' the cost record, so the target line names the same item the
                                    ' costs were read for.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(17).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(18).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(18).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(19).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value
                                    ' Cell 20 is the unit that the conversion filter matched on.
                                    ' It is copied with the item code, so the pair on the target
                                    ' matches the record the costs came from.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(20).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(21).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(21).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(22).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(22).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(23).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(23).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(24).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(24).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(25).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(25).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(26).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(26).Value
                                    ' Cells 27 and 28 are the rate and multiplier from which cells
                                    ' 34 to 49 were built in the first pass, so the rate and its
                                    ' results reach the target together.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(27).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(28).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                                    ' Cells 29 and 30 are copied with their current values here,
                                    ' before the source line zeroes them at the end of this pass.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(29).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(30).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value
                                    ' Cells 31 to 49 hold the values rebuilt in the first pass
                                    ' rather than those last saved, so the target receives the
                                    ' refreshed discount, tax and totals.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(31).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(32).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(33).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(35).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(36).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(37).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(38).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(39).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(40).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(41).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(42).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(43).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(44).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(48).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(49).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                                    ' Cell 50 is the cost price refreshed from the item or
                                    ' conversion record. Cells 54 and 55 below carry the margin
                                    ' built from it.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(50).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(51).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(51).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(52).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(52).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(53).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(53).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(56).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(56).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(57).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(57).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(58).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(58).Value
                                    ' Cell 59 carries the conversion flag, so the target line
                                    ' keeps the choice between conversion costs and item costs.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(59).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(60).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(60).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(61).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(61).Value
                                    ' Cell 62 is copied too, so each line added here carries the
                                    ' marker Imported into the target grid.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(62).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(63).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(63).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(64).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(64).Value
                                    ' The line description is prefixed with a bracketed reference
                                    ' placed ahead of the source text. It holds the source voucher
                                    ' type, its number with prefix and suffix, and cell 7.
                                    ' Importing the same line again adds another prefix.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(65).Value = " [" & TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value & SuffixTextBox.Text & " - " & TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value & "] " & TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value
                                    ' Cells 72 to 75 keep the source voucher type, number, cell 6
                                    ' and cell 7 on the new line as a link back to the line it
                                    ' came from.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value
                                    ' Cell 79 carries the cost total refreshed in the first pass.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value
                                    ' Cells 76 to 78, between the link cells and cell 79, are
                                    ' neither copied nor set, so on the new row they keep the
                                    ' values the row was created with.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(80).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(80).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(81).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(81).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(82).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(82).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(83).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(83).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(84).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(84).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(85).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(85).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(86).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(86).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(87).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(87).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(88).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(88).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(89).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(89).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(90).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(90).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(91).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(91).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(92).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(92).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(93).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(93).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(94).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(94).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(95).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(95).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(96).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(96).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(97).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(97).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(98).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(98).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(99).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(99).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(100).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(100).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(101).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(101).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(102).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(102).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(103).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(103).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(104).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(104).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(105).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(105).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(106).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(106).Value
                                    ' Cell 107 holds the non-taxable share set in the first pass,
                                    ' and NonTaxableTxt below sums it over the target grid.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(108).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(108).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(109).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(109).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(110).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(110).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(111).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(111).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(112).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(112).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(113).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(113).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(114).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(114).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(115).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(115).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(116).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(116).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(117).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(117).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(118).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(118).Value
                                    ' Cell 119 is left out of the copy, so the new row keeps its
                                    ' initial value there.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(120).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(120).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(121).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(121).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(122).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(122).Value
                                    ' Cells 123, 125 and 127 carry the last, average and landing
                                    ' costs refreshed in the first pass.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(123).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(124).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(124).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(125).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(126).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(126).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(127).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells.Item(128).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(128).Value


                                    ' Cells 29 and 30 are zeroed on the source line only after it
                                    ' has been copied. The change reaches the database through the
                                    ' update at the end.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = "0"
                                    ' The target now keeps the old values of cells 29 and 30
                                    ' copied above, while the source line holds zero. A later
                                    ' import of the same source line would therefore carry zeros
                                    ' in those two cells.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = "0"

                                End If
                                ' MoveNext runs for every row, marked or not, so the binding
                                ' source position and the loop counter stay in step.
                                TransactionsTBLBindingSource.MoveNext()
                            Next
                            ' The source reference is appended, never replaced, so each import
                            ' leaves its own bracketed entry on the target voucher.
                            MainTransaction2.ReferMain.Text = MainTransaction2.ReferMain.Text & "[" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & SuffixTextBox.Text & " - " & TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value & "]  "

                            ' The error handler set here stays in force until the procedure exits,
                            ' not only over the reference fields below. A DBNull in any of header
                            ' cells 12 to 21 or 24 is written to its field as an empty string, so
                            ' every field, the narration included, is taken from the source.
                            On Error GoTo SKIPPING
                            ' RefTxt1 to RefTxt10 take source header cells 12 to 21 in order and
                            ' replace the target's text, unlike ReferMain above, which appends.
                            MainTransaction2.RefTxt1.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(12).Value & ""
                            MainTransaction2.RefTxt2.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(13).Value & ""
                            MainTransaction2.RefTxt3.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(14).Value & ""
                            MainTransaction2.RefTxt4.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(15).Value & ""
                            MainTransaction2.RefTxt5.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(16).Value & ""
                            MainTransaction2.RefTxt6.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(17).Value & ""
                            MainTransaction2.RefTxt7.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(18).Value & ""
                            MainTransaction2.RefTxt8.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(19).Value & ""
                            MainTransaction2.RefTxt9.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(20).Value & ""
                            MainTransaction2.RefTxt10.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(21).Value & ""
                            ' The narration replaces the target's own narration rather than being
                            ' added to it.
                            MainTransaction2.NarrationTxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(24).Value & ""
' Execution reaches this label in normal flow after the narration and also when any assignment
' above raises an error. In the error case the fields after the failing one keep their previous
' text.
SKIPPING:
                            ' Marks the target voucher as holding imported lines.
                            MainTransaction2.ImportedFetchTXT.Text = "IMPORTED"

                            Dim Fetchtotalmainchl As String
                            Dim rowindex As Integer
                            ' Every total is summed over all rows of the target grid, lines
                            ' already there included. The figures cover the whole voucher, not
                            ' only the imported lines.
                            Fetchtotalmainchl = 0
                            rowindex = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindex = 0
                            ' The bound RowCount - 1 is read again on each test. With 4 rows the
                            ' loop reads indices 0 to 3, and every summing loop below uses the
                            ' same bounds.
                            Do While rowindex <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                ' Cell 45 sums to the gross total. The loops below take cells 38,
                                ' 40, 42, 44, 46, 47, 107, 48, 49 and 95 into their matching
                                ' totals in the same way.
                                Fetchtotalmainchl = Fetchtotalmainchl + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindex).Cells(45).Value
                                rowindex = rowindex + 1
                            Loop
                            ' The raw sum goes into TotalBillAmt first and is formatted further
                            ' down, once every total has been set.
                            MainTransaction2.TotalBillAmt.Text = Fetchtotalmainchl

                            Dim Fetchtotalmexcluchl As String
                            Dim rowindexexclu As Integer
                            Fetchtotalmexcluchl = 0
                            rowindexexclu = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexclu = 0
                            Do While rowindexexclu <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluchl = Fetchtotalmexcluchl + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexclu).Cells(38).Value
                                rowindexexclu = rowindexexclu + 1
                            Loop
                            ' Cells 38 to 44 are computed under either tax type, so these four
                            ' component totals can be nonzero on a VAT voucher if rates remain in
                            ' cells 37 to 43.
                            MainTransaction2.SGSTTotal.Text = Fetchtotalmexcluchl

                            Dim Fetchtotalmexcluchl1 As String
                            Dim rowindexexclu1 As Integer
                            Fetchtotalmexcluchl1 = 0
                            rowindexexclu1 = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexclu1 = 0
                            Do While rowindexexclu1 <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluchl1 = Fetchtotalmexcluchl1 + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexclu1).Cells(40).Value
                                rowindexexclu1 = rowindexexclu1 + 1
                            Loop
                            MainTransaction2.CGSTTotal.Text = Fetchtotalmexcluchl1

                            Dim Fetchtotalmexcluigst As String
                            Dim rowindexexigst As Integer
                            Fetchtotalmexcluigst = 0
                            rowindexexigst = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexigst = 0
                            Do While rowindexexigst <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluigst = Fetchtotalmexcluigst + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexigst).Cells(42).Value
                                rowindexexigst = rowindexexigst + 1
                            Loop
                            MainTransaction2.IGSTTotal.Text = Fetchtotalmexcluigst

                            Dim Fetchtotalmexcluidec As String
                            Dim rowindexexidec As Integer
                            Fetchtotalmexcluidec = 0
                            rowindexexidec = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexidec = 0
                            Do While rowindexexidec <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluidec = Fetchtotalmexcluidec + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexidec).Cells(44).Value
                                rowindexexidec = rowindexexidec + 1
                            Loop
                            MainTransaction2.CessTotal.Text = Fetchtotalmexcluidec


                            Dim vatrowindex As String
                            Dim unit As Integer
                            vatrowindex = 0
                            unit = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            unit = 0
                            Do While unit <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                vatrowindex = vatrowindex + MainTransaction2.TransactionsTBLDataGridView.Rows(unit).Cells(46).Value
                                unit = unit + 1
                            Loop
                            ' PurBillDiscountTextBox receives the line discount total from cell
                            ' 46. With two lines discounted 30 and 0 it reads 30.
                            MainTransaction2.PurBillDiscountTextBox.Text = vatrowindex


                            Dim Fetchtotalmexcluchl12 As String
                            Dim rowindexexclu12 As Integer
                            Fetchtotalmexcluchl12 = 0
                            rowindexexclu12 = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexclu12 = 0
                            Do While rowindexexclu12 <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluchl12 = Fetchtotalmexcluchl12 + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexclu12).Cells(47).Value
                                rowindexexclu12 = rowindexexclu12 + 1
                            Loop
                            ' TaxableTotalTXT sums cell 47, which is zero on untaxed lines, while
                            ' NonTaxableTxt below sums cell 107, which is zero on taxed lines.
                            MainTransaction2.TaxableTotalTXT.Text = Fetchtotalmexcluchl12


                            Dim Fetchtotalmexcluchl14 As String
                            Dim rowindexexclu14 As Integer
                            Fetchtotalmexcluchl14 = 0
                            rowindexexclu14 = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexclu14 = 0
                            Do While rowindexexclu14 <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                Fetchtotalmexcluchl14 = Fetchtotalmexcluchl14 + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexclu14).Cells(107).Value
                                rowindexexclu14 = rowindexexclu14 + 1
                            Loop
                            ' Example: a taxed line with cell 47 of 570 and an untaxed line with
                            ' cell 49 of 570 give TaxableTotalTXT = 570 and NonTaxableTxt = 570.
                            MainTransaction2.NonTaxableTxt.Text = Fetchtotalmexcluchl14

                            Dim vataddexclu As String
                            Dim rowvataddexclu As Integer
                            vataddexclu = 0
                            rowvataddexclu = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowvataddexclu = 0
                            Do While rowvataddexclu <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                vataddexclu = vataddexclu + MainTransaction2.TransactionsTBLDataGridView.Rows(rowvataddexclu).Cells(48).Value
                                rowvataddexclu = rowvataddexclu + 1
                            Loop
                            ' TotalTaxTxt sums cell 48, the line tax made of cell 35 times cell 28
                            ' plus the four component taxes.
                            MainTransaction2.TotalTaxTxt.Text = vataddexclu

                            Dim vataddexclu12 As String
                            Dim rowvataddexclu12 As Integer
                            vataddexclu12 = 0
                            rowvataddexclu12 = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowvataddexclu12 = 0
                            Do While rowvataddexclu12 <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                vataddexclu12 = vataddexclu12 + MainTransaction2.TransactionsTBLDataGridView.Rows(rowvataddexclu12).Cells(49).Value
                                rowvataddexclu12 = rowvataddexclu12 + 1
                            Loop
                            ' Each copied line has cell 49 = 45 - 46 + 48. BillAmountNet therefore
                            ' equals TotalBillAmt - PurBillDiscountTextBox + TotalTaxTxt whenever
                            ' every target row follows that rule, for example 600 - 30 + 28.5 =
                            ' 598.5.
                            MainTransaction2.BillAmountNet.Text = vataddexclu12


                            Dim Fetchtotalnetoth As String
                            Dim rowindexexclunetother As Integer
                            Fetchtotalnetoth = 0
                            rowindexexclunetother = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            rowindexexclunetother = 0
                            Do While rowindexexclunetother <= MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                ' Cell 95 is totalled on its own and formatted with the currency
                                ' decimal setting rather than the company one.
                                Fetchtotalnetoth = Fetchtotalnetoth + MainTransaction2.TransactionsTBLDataGridView.Rows(rowindexexclunetother).Cells(95).Value
                                rowindexexclunetother = rowindexexclunetother + 1
                            Loop
                            ' The first pass does not rebuild cell 95, so this total adds the
                            ' values as they were copied from the source lines, together with any
                            ' already in the target.
                            MainTransaction2.OtherCurrencyNetAmt.Text = Fetchtotalnetoth


                            Dim decrounding As String

                            ' The setting text becomes a composite format item, so it must be a
                            ' valid .NET format string or String.Format throws. With "N2", 1234.5
                            ' becomes "1,234.50", then "1234.50" once the commas are removed,
                            ' which keeps the text readable by CDbl.
                            decrounding = "{0:" & MainTransaction2.CurrDecimalPlaceTextBox.Text & "}"
                            ' The format text comes from CurrDecimalPlaceTextBox. With F3, for
                            ' example, 1234.5 becomes 1234.500, which has no commas to remove.
                            MainTransaction2.OtherCurrencyNetAmt.Text = String.Format(decrounding, CDbl(MainTransaction2.OtherCurrencyNetAmt.Text))
                            MainTransaction2.OtherCurrencyNetAmt.Text = MainTransaction2.OtherCurrencyNetAmt.Text.Replace(",", String.Empty)

                            Dim vatdenetdisplay2 As String
                            Dim vatdenetdisplay As String

                            ' Home-currency totals use the company decimal setting, and both
                            ' patterns are built the same way.
                            vatdenetdisplay2 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                            vatdenetdisplay = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

                            ' Each total is formatted and then stripped of commas in two steps, so
                            ' the box ends with a plain number. With N2 a net of 598.5 becomes
                            ' 598.50.
                            MainTransaction2.BillAmountNet.Text = String.Format(vatdenetdisplay2, CDbl(MainTransaction2.BillAmountNet.Text))
                            MainTransaction2.BillAmountNet.Text = MainTransaction2.BillAmountNet.Text.Replace(",", String.Empty)

                            MainTransaction2.PurBillDiscountTextBox.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.PurBillDiscountTextBox.Text))
                            MainTransaction2.PurBillDiscountTextBox.Text = MainTransaction2.PurBillDiscountTextBox.Text.Replace(",", String.Empty)

                            MainTransaction2.TaxableTotalTXT.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.TaxableTotalTXT.Text))
                            MainTransaction2.TaxableTotalTXT.Text = MainTransaction2.TaxableTotalTXT.Text.Replace(",", String.Empty)

                            MainTransaction2.NonTaxableTxt.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.NonTaxableTxt.Text))
                            MainTransaction2.NonTaxableTxt.Text = MainTransaction2.NonTaxableTxt.Text.Replace(",", String.Empty)

                            MainTransaction2.TotalTaxTxt.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.TotalTaxTxt.Text))
                            MainTransaction2.TotalTaxTxt.Text = MainTransaction2.TotalTaxTxt.Text.Replace(",", String.Empty)

                            ' TotalBillAmt uses the same company pattern as the other
                            ' home-currency totals, so all of them show the same number of
                            ' decimals.
                            MainTransaction2.TotalBillAmt.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.TotalBillAmt.Text))
                            MainTransaction2.TotalBillAmt.Text = MainTransaction2.TotalBillAmt.Text.Replace(",", String.Empty)

                            ' With N2, a component sum of 51.3 shows as 51.30.
                            MainTransaction2.SGSTTotal.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.SGSTTotal.Text))
                            MainTransaction2.SGSTTotal.Text = MainTransaction2.SGSTTotal.Text.Replace(",", String.Empty)

                            MainTransaction2.CGSTTotal.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.CGSTTotal.Text))
                            MainTransaction2.CGSTTotal.Text = MainTransaction2.CGSTTotal.Text.Replace(",", String.Empty)

                            MainTransaction2.IGSTTotal.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.IGSTTotal.Text))
                            MainTransaction2.IGSTTotal.Text = MainTransaction2.IGSTTotal.Text.Replace(",", String.Empty)

                            MainTransaction2.CessTotal.Text = String.Format(vatdenetdisplay, CDbl(MainTransaction2.CessTotal.Text))
                            MainTransaction2.CessTotal.Text = MainTransaction2.CessTotal.Text.Replace(",", String.Empty)


                            ' Rounding symbol and amount come from source header cells 22 and 23.
                            ' They are set before importroundtimer is enabled so its handler finds
                            ' them in place.
                            MainTransaction2.roundSymboltxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(22).Value
                            MainTransaction2.roundAmttxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(23).Value
                            MainTransaction2.importroundtimer.Enabled = True
                            ' The status is written back to source header cell 5 so the source
                            ' voucher shows whether all or only some of its lines were taken.
                            ' "STOPE" never reaches this point.
                            If StatusTxt.Text = "Partially Imported" Then
                                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Partially Imported"
                            End If
                            If StatusTxt.Text = "Imported" Then
                                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
                            End If
                            ' EndEdit pushes pending grid edits into the DataSet before each
                            ' Update. Lines are saved first, then the header with its new status.
                            Validate()
                            TransactionsTBLBindingSource.EndEdit()
                            ' The first pass rewrote costs, taxes and totals on every source row,
                            ' marked or not. This update therefore saves those refreshed values
                            ' for all lines, together with the zeroed cells 29 and 30.
                            Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                            Me.Validate()
                            Me.TransactionSingleTBLBindingSource.EndEdit()
                            ' These two updates cover this form's tables only. The rows added to
                            ' MainTransaction2's grid are not written by them.
                            Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                            ' Leaving DontCloseChk ticked keeps the form open for another import.
                            If DontCloseChk.Checked = False Then
                                ' With the box unticked the form closes right after saving.
                                Me.Close()
                            End If

                        End If
                    Else
                        ' The currency and line fields are unchanged at this point, because the
                        ' location is compared before any of them is touched.
                        MsgBox("Please Select Proper Stock Location")
                    End If
                End If
            End If
        Else
            ' The same message appears for an Admin user who left CheckBox1 unticked, since both
            ' conditions share this one Else.
            MsgBox("Import Again Feature Accessible admin only")
        End If
    End Sub

End Class
