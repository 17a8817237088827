' Re-imports a chosen source voucher's detail rows into the open MainTransaction2 voucher, for an
' admin only. The handler first recomputes each source detail row's discount, tax and amount cells
' in place and counts rows marked "Imported" or "Non Imported". Each "Imported" row is then
' appended to MainTransaction2's grid, with the header fields taken from MainTransaction2 and
' everything else copied cell by cell. After that it rebuilds MainTransaction2's reference text
' and totals, writes the import status back to the source header, and saves this form's detail and
' header tables. The order matters: the recomputed values must already be in the source cells
' before they are copied.
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class KOTfrm
    Inherits Form

    ''' <summary>
    ''' Everything runs inside one click. The source header is TransactionSingleTBLDataGridView's
    ''' current row, the source lines are TransactionsTBLDataGridView1's rows, and the target is
    ''' MainTransaction2's TransactionsTBLDataGridView. Work happens only when CheckBox1 is ticked,
    ''' the user role label reads "Admin", and MainTransaction2 is visible. The voucher type must
    ''' not be a return, and both stock locations must match. Each rejection shows MsgForm and makes
    ''' no changes. The one exception is an invisible MainTransaction2, which ends the click
    ''' silently with no message.
    ''' </summary>
    Private Sub ImportAgainBtn_Click(sender As Object, e As EventArgs) Handles ImportAgainBtn.Click
        ' `And` does not short-circuit, so both sides are always evaluated. If either test fails,
        ' the admin-only message in the Else branch is shown.
        If CheckBox1.Checked = True And MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' If MainTransaction2 is hidden, none of the inner branches run and no message is
            ' shown.
            If MainTransaction2.Visible Then
                ' The voucher type comes from column 1 of MainTransaction2's current
                ' VoucherSettingTBL row. Return vouchers are refused here, so their lines must be
                ' entered by hand.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    MsgForm.MsgLabel.Text = "Please add returned items manully"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else

                    ' This is an exact text comparison of the two stock location strings. Any
                    ' difference, including case or spacing, blocks the import.
                    If MSStkLocationTextBox.Text <> MainTransaction2.StkLocCombo.Text Then
                        MsgForm.MsgLabel.Text = "Please Select Proper Stock Location"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    Else

                        ' The target voucher takes the source header's currency (cell 10) and
                        ' amount (cell 11) before any line is copied.
                        MainTransaction2.CurrCMB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value

                        MainTransaction2.CurrAmountTextBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(11).Value

                        ' Only the exact text "Home Currency" turns conversion off. Any other
                        ' currency value turns it on.
                        If MainTransaction2.CurrCMB.Text = "Home Currency" Then
                            MainTransaction2.CurrConvCheck.Checked = False
                        Else
                            MainTransaction2.CurrConvCheck.Checked = True

                        End If

                        ' Both labels act as running counters for the first loop, so they are
                        ' zeroed first. Without this, counts from an earlier click would carry
                        ' over into the status decision.
                        importcountlbl.Text = 0
                        nonimportcountlbl.Text = 0

                        ' The row count is read once, and the loop steps the binding source that
                        ' many times. It relies on CurrentRow following the binding source
                        ' position after MoveFirst and each MoveNext.
                        Dim importcount As Integer = TransactionsTBLDataGridView1.RowCount

                        TransactionsTBLBindingSource.MoveFirst()
                        For i = 1 To Val(importcount)
                            ' Filtering the item table on this row's item code (cell 17) comes
                            ' just before ItemCostRateTextBox is read on the next line. Cell 50
                            ' therefore gets whatever cost that box shows after the filter.
                            ItemHeadTblBindingSource.Filter = "ItemCode = '" + TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value + "'"

                            ' Val returns 0 for an empty or non-numeric box, so an item without a
                            ' shown cost gets a cost of 0.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ItemCostRateTextBox.Text)


                            ' Cell 33 is recomputed as a percentage of cell 31 using the rate in
                            ' cell 32. For example, 200 at 10 gives 200*10/100 = 20. When cell 32
                            ' is "0", cell 33 keeps its existing value.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value <> "0" Then
                                TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value) / 100

                            End If

                            ' For VAT, a zero rate in cell 27 forces cell 34 to "0". Otherwise
                            ' cell 34 is cell 31 minus cell 33, for example 200 - 20 = 180.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                                If TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value = "0" Then
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"

                                Else

                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value

                                End If

                            End If

                            ' For GST, cell 34 is zeroed only when all four rates (cells 37, 39,
                            ' 41, 43) together come to zero. If the tax type label is neither
                            ' "VAT" nor "GST", cell 34 keeps its previous value.
                            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

                                ' The four rate cells are combined into one value and then passed
                                ' through Val for the zero test below.
                                Dim taxcount As String = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value

                                If Val(taxcount) = "0" Then
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"

                                Else

                                    TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value

                                End If
                            End If

                            ' Cell 35 applies the cell 27 rate to cell 34. With 180 at 5, it gives
                            ' 180*5/100 = 9.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value) / 100

                            ' Cell 36 is the net of cells 31 and 33 plus that tax. Continuing the
                            ' example, (200 - 20) + 9 = 189.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value) + TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value

                            ' Each of cells 38, 40, 42 and 44 is cell 34 times the multiplier in
                            ' cell 28 times its own rate, divided by 100. With cell 34 = 180, cell
                            ' 28 = 2 and cell 37 = 9, cell 38 = 180*2*9/100 = 32.4.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value = (((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value)) / 100

                            TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value = (((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value)) / 100

                            TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value = (((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value)) / 100

                            TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value = (((TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) * TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value)) / 100

                            ' Cells 45, 46 and 47 are cells 31, 33 and 34 scaled by cell 28. In
                            ' the example they become 400, 40 and 360.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                            TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                            TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                            ' Cell 48 totals the tax for the row: cell 35 scaled by cell 28, plus
                            ' the four component amounts from cells 38 to 44.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) + TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value)

                            ' Cell 49 is the row's final amount: scaled gross minus scaled
                            ' discount, plus total tax (45 - 46 + 48).
                            TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value) + TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value

                            ' Cell 107 holds the row amount only when cell 47 is zero. Otherwise
                            ' it is reset to 0. It is recomputed for every row, so stale values
                            ' are cleared.
                            If TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = 0 Then
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                            Else
                                TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = 0
                            End If

                            ' Cell 54 is cell 31 minus the cost in cell 50 and minus the discount
                            ' in cell 33. Cell 55 scales it by cell 28, and cell 79 scales the
                            ' cost by cell 28. For example, 200 - 120 - 20 = 60, which gives 120
                            ' when cell 28 is 2.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value = ((TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value) - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value)

                            TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                            TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                            ' Cell 62 holds the per-row status. Only the exact strings "Imported"
                            ' and "Non Imported" are counted. Rows with any other value count
                            ' toward neither label.
                            Dim statuscount As String = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value


                            If statuscount = "Imported" Then
                                importcountlbl.Text = Val(importcountlbl.Text) + 1

                            End If

                            If statuscount = "Non Imported" Then
                                nonimportcountlbl.Text = Val(nonimportcountlbl.Text) + 1

                            End If

                            ' These three tests rerun after every row on the running counts, in
                            ' order, so each later match overrides the earlier one. After the last
                            ' row, 3 rows with 2 Imported and 1 Non Imported end as "Partially
                            ' Imported", 3 Imported end as "Imported", and 0 Imported ends as
                            ' "STOPE". StatusTxt is not cleared before the loop, so if none of the
                            ' tests match, it keeps its earlier text.
                            If Val(nonimportcountlbl.Text) > 0 Then
                                StatusTxt.Text = "Partially Imported"
                            End If

                            If Val(importcountlbl.Text) = 0 Then
                                StatusTxt.Text = "STOPE"

                            End If

                            ' "Imported" is set only when every row in the grid is counted as
                            ' Imported, because this total uses the grid's current RowCount.
                            Dim pickcounter As String = (TransactionsTBLDataGridView1.RowCount)

                            If Val(pickcounter) = Val(importcountlbl.Text) Then
                                StatusTxt.Text = "Imported"
                            End If

                            ' Advancing the binding source moves CurrentRow, which is how the loop
                            ' reaches the next row. The loop index is never used to address a row.
                            TransactionsTBLBindingSource.MoveNext()

                        Next

                        ' The "STOPE" message does not end the handler. The copy loop is skipped,
                        ' but the reference text, totals, status write-back and save below still
                        ' run.
                        If StatusTxt.Text = "STOPE" Then
                            MsgForm.MsgLabel.Text = "Please Select Items"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If

                        If StatusTxt.Text <> "STOPE" Then

                            ' The second pass restarts from the first source row, and it uses the
                            ' recomputed cell values the first pass left in the grid.
                            Dim counter2 = TransactionsTBLDataGridView1.RowCount
                            TransactionsTBLBindingSource.MoveFirst()
                            For m = 1 To Val(counter2)

                                ' Only rows whose status is exactly "Imported" are copied. Other
                                ' rows are stepped past without change.
                                If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" Then
                                    ' AddNew appends a row to MainTransaction2's binding source
                                    ' and makes it current, so every CurrentRow write below lands
                                    ' on the new row.
                                    MainTransaction2.TransactionsTBLBindingSource.AddNew()
                                    ' Cells 1 to 13 carry the target voucher's own header values,
                                    ' not the source's. The copied line then belongs to the
                                    ' voucher being built in MainTransaction2.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                                    ' The time is stored as 24-hour text, for example 14:05. It is
                                    ' a string, not the DateTime value.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                                    ' The literal "User" is written to cell 12 of every imported
                                    ' line, and cell 13 takes this form's BranchCombo.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = BranchCombo.Text

                                    ' Every row of the target grid, including rows present before
                                    ' the import, is renumbered 1 to N in cell 14 on each append.
                                    ' The serial numbers stay consecutive as rows are added.
                                    Dim i As Integer
                                    Dim recordcount As Integer
                                    recordcount = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                                    i = 0
                                    While (i <= recordcount)

                                        MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1

                                        i = i + 1
                                    End While

                                    ' Cells 15 to 64 are copied one for one from the source row.
                                    ' This includes the values recomputed in the first pass, such
                                    ' as cells 33 to 55.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(15).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(16).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(18).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(21).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(22).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(23).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(24).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(25).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(26).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(51).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(52).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(53).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(56).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(57).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(57).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(58).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(60).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(60).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(61).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(61).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(62).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(63).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(64).Value
                                    ' Cell 65 gets a tag naming the source before the source's own
                                    ' cell 65 text. It reads " [" + source cell 1 + " : " + prefix
                                    ' + source cell 3 + suffix + " - " + source cell 7 + "] ".
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = " [" + TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value + " : " + PrefixTextBox.Text + TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value + SuffixTextBox.Text + " - " + TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value + "] " + TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value
                                    ' Cells 72 to 75 keep the source row's cells 1, 3, 6 and 7 as
                                    ' back-references. Cells 76 to 78 are not written and stay at
                                    ' the new row's defaults.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value
                                    ' From cell 79 through cell 114, the copy is again one for
                                    ' one.
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value

                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(80).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(80).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(81).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(81).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(82).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(82).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(83).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(83).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(84).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(84).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(85).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(85).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(86).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(86).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(87).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(87).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(88).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(89).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(90).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(91).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(92).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(93).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(94).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(95).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(96).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(97).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(98).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(99).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(100).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(101).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(102).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(103).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(104).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(105).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(106).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(108).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(108).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(109).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(109).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(110).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(110).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(111).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(112).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(113).Value
                                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(114).Value

                                    ' The source row's cells 29 and 30 are set to "0" only after
                                    ' they were copied, so the target keeps the original values.
                                    ' The zeros reach the database through the detail table update
                                    ' near the end.
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = "0"
                                    TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = "0"

                                End If
                                ' This MoveNext runs for both copied and skipped rows, so the pass
                                ' visits each source row once.
                                TransactionsTBLBindingSource.MoveNext()
                            Next
                        End If

                        ' The source reference is appended to the existing ReferMain text, not
                        ' assigned. Importing the same voucher twice therefore adds the bracketed
                        ' tag twice. The tag is header cell 1, then prefix + cell 2 + suffix, then
                        ' cell 0.
                        MainTransaction2.ReferMain.Text = MainTransaction2.ReferMain.Text + "[" + TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value + " : " + PrefixTextBox.Text + TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value + SuffixTextBox.Text + " - " + TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value + "]  "

                        ' An error while filling the ten reference boxes jumps to err1, which
                        ' skips the remaining boxes. This handler stays in effect until the sub
                        ' ends, so a later error also sends control back to err1.
                        On Error GoTo err1
                        MainTransaction2.RefTxt1.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(12).Value
                        MainTransaction2.RefTxt2.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(13).Value
                        MainTransaction2.RefTxt3.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(14).Value
                        MainTransaction2.RefTxt4.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(15).Value
                        MainTransaction2.RefTxt5.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(16).Value
                        MainTransaction2.RefTxt6.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(17).Value
                        MainTransaction2.RefTxt7.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(18).Value
                        MainTransaction2.RefTxt8.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.RefTxt9.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.RefTxt10.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(21).Value

' Control reaches this label both by falling through normally and by the error jump above.
err1:

                        ' This marker is set whether the copy loop ran or was skipped for "STOPE".
                        MainTransaction2.ImportedFetchTXT.Text = "IMPORTED"

                        ' Each total sums a column over every row of MainTransaction2's grid. That
                        ' includes lines entered before this import, not only the lines just
                        ' added.
                        Dim total As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            ' The target boxes are: cell 45 to TotalBillAmt, 38 to SGSTTotal, 40
                            ' to CGSTTotal, 42 to IGSTTotal, 44 to CessTotal, 48 to TotalTaxTxt,
                            ' 46 to PurBillDiscountTextBox and 49 to BillAmountNet.
                            total += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(45).Value
                        Next

                        MainTransaction2.TotalBillAmt.Text = total

                        Dim total2 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total2 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(38).Value
                        Next

                        MainTransaction2.SGSTTotal.Text = total2

                        Dim total3 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total3 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(40).Value
                        Next

                        MainTransaction2.CGSTTotal.Text = total3

                        Dim total4 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total4 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(42).Value
                        Next

                        MainTransaction2.IGSTTotal.Text = total4

                        Dim total5 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total5 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(44).Value
                        Next

                        MainTransaction2.CessTotal.Text = total5

                        Dim total6 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total6 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(48).Value
                        Next

                        MainTransaction2.TotalTaxTxt.Text = total6

                        Dim total7 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total7 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(46).Value
                        Next

                        MainTransaction2.PurBillDiscountTextBox.Text = total7

                        Dim total8 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            total8 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).Value
                        Next
                        MainTransaction2.BillAmountNet.Text = total8

                        Dim othertot2 As String = 0
                        For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            ' Cell 95 is summed into OtherCurrencyNetAmt and formatted with the
                            ' currency's own decimal pattern, not the company pattern used for the
                            ' other totals.
                            othertot2 += MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(95).Value
                        Next
                        MainTransaction2.OtherCurrencyNetAmt.Text = othertot2
                        ' The pattern text is wrapped into a composite format item. If the box
                        ' holds N2, then 1234.5 becomes "1,234.50", and the Replace below strips
                        ' the comma to give "1234.50".
                        Dim currdecimalpl = "{0:" + MainTransaction2.CurrDecimalPlaceTextBox.Text + "}"
                        MainTransaction2.OtherCurrencyNetAmt.Text = String.Format(currdecimalpl, CDbl(MainTransaction2.OtherCurrencyNetAmt.Text))
                        MainTransaction2.OtherCurrencyNetAmt.Text = MainTransaction2.OtherCurrencyNetAmt.Text.Replace(",", String.Empty)
                        ' Both variables build the same format string from the company decimal
                        ' setting. Each total is formatted and then has its commas removed, so the
                        ' box holds plain digits.
                        Dim DefcolumnValue = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

                        Dim DefcolumnValue2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

                        ' CDbl parses the summed text before formatting. A box left empty or
                        ' non-numeric by the sums would make this conversion fail.
                        MainTransaction2.BillAmountNet.Text = String.Format(DefcolumnValue2, CDbl(MainTransaction2.BillAmountNet.Text))
                        MainTransaction2.BillAmountNet.Text = MainTransaction2.BillAmountNet.Text.Replace(",", String.Empty)

                        MainTransaction2.PurBillDiscountTextBox.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.PurBillDiscountTextBox.Text))
                        MainTransaction2.PurBillDiscountTextBox.Text = MainTransaction2.PurBillDiscountTextBox.Text.Replace(",", String.Empty)

                        MainTransaction2.TotalTaxTxt.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.TotalTaxTxt.Text))
                        MainTransaction2.TotalTaxTxt.Text = MainTransaction2.TotalTaxTxt.Text.Replace(",", String.Empty)

                        MainTransaction2.TotalBillAmt.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.TotalBillAmt.Text))
                        MainTransaction2.TotalBillAmt.Text = MainTransaction2.TotalBillAmt.Text.Replace(",", String.Empty)

                        MainTransaction2.SGSTTotal.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.SGSTTotal.Text))
                        MainTransaction2.SGSTTotal.Text = MainTransaction2.SGSTTotal.Text.Replace(",", String.Empty)

                        MainTransaction2.CGSTTotal.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.CGSTTotal.Text))
                        MainTransaction2.CGSTTotal.Text = MainTransaction2.CGSTTotal.Text.Replace(",", String.Empty)

                        MainTransaction2.IGSTTotal.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.IGSTTotal.Text))
                        MainTransaction2.IGSTTotal.Text = MainTransaction2.IGSTTotal.Text.Replace(",", String.Empty)

                        MainTransaction2.CessTotal.Text = String.Format(DefcolumnValue, CDbl(MainTransaction2.CessTotal.Text))
                        MainTransaction2.CessTotal.Text = MainTransaction2.CessTotal.Text.Replace(",", String.Empty)

                        ' The rounding symbol and amount are taken from source header cells 22 and
                        ' 23 before importroundtimer is enabled.
                        MainTransaction2.roundSymboltxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(22).Value
                        MainTransaction2.roundAmttxt.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(23).Value
                        MainTransaction2.importroundtimer.Enabled = True

                        ' The source header's status cell 5 is written only for "Partially
                        ' Imported" or "Imported". A "STOPE" result leaves it unchanged.
                        If StatusTxt.Text = "Partially Imported" Then
                            TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Partially Imported"
                        End If

                        If StatusTxt.Text = "Imported" Then
                            TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
                        End If

                        ' Validate, then EndEdit, commits any pending edit into the bound row
                        ' before the adapter writes. Without these steps, the last edited cell
                        ' might not be saved.
                        Validate()
                        Me.TransactionsTBLBindingSource.EndEdit()
                        ' Detail rows are saved first, with their recomputed cells and zeroed
                        ' cells 29 and 30. The header with its new status is saved second. Both go
                        ' to this form's DordaFenDBDataSet.
                        Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                        Validate()
                        Me.TransactionSingleTBLBindingSource.EndEdit()
                        Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                        ' With DontCloseChk ticked, the form stays open, so another voucher can be
                        ' imported without reopening it.
                        If DontCloseChk.Checked = False Then
                            Me.Close()
                        End If
                    End If
                End If
            End If


        Else
            ' This is reached when CheckBox1 is not ticked or the role label is not "Admin".
            ' Either case gets the same message.
            MsgForm.MsgLabel.Text = "Import Again Feature Accessible admin only"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
    End Sub
End Class
