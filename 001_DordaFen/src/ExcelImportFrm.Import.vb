' Imports the rows loaded into DataGridView1 in one of two ways, chosen by whether the
' MainTransaction2 form is showing. When it is, each row becomes a new line on that form's
' transaction grid. The row's first cell is placed in the item search, and header values come from
' the form's controls. Item, tax, price and discount cells come from the item grid's current row
' and the voucher type, and MainTransaction2.CalculateValues runs once per line. Otherwise the
' rows become master data in six passes: units, categories, manufacturers, racks, tax heads and
' finally items, each adding and saving only the names a filtered lookup does not find. Both paths
' run on the UI thread under a wait cursor and close this form when they finish.
Partial Public Class ExcelImportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All work happens synchronously in this handler, so the wait cursor is the only sign of
    ''' progress. An exception at any row ends the handler there, and lines or records added before
    ''' that row are kept.
    ''' </summary>
    Private Sub ImportBtnNew_Click(sender As Object, e As EventArgs) Handles ImportBtnNew.Click
        ' Visible is true only while the MainTransaction2 form is shown, so an open transaction
        ' receives the rows as its lines; in any other case the same grid is read as a sheet of
        ' item master data.
        If MainTransaction2.Visible = True Then
            Me.Cursor = Cursors.WaitCursor
            Dim vp As Integer = 0

            ' One pass per imported row, each adding exactly one transaction line; with RowCount 0
            ' the body never runs and the form just closes.
            For vp = 0 To (DataGridView1.RowCount - 1)


                ' The mode text is set before the search text on every pass. Every item value
                ' copied below is read from ItemHeadTblDataGridView.CurrentRow, so whatever row is
                ' current there after these two assignments is the item that fills this line.
                MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                ' ToString on a Nothing cell throws, so a row with an empty first cell stops the
                ' import at that row.
                MainTransaction2.SearchText2.Text = DataGridView1.Rows(vp).Cells(0).Value.ToString

                ' AddNew appends a blank transaction row and makes it the binding source's current
                ' item, so the CurrentRow writes that follow target the new line.
                MainTransaction2.TransactionsTBLBindingSource.AddNew()
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"

                ' Cells 1 to 13 copy the header controls of MainTransaction2 and the branch label
                ' of MdiMainFrm, so every line from one import shares the same header values. Cell
                ' 2 takes the voucher type from VoucherSettingTBLDataGridView's current row, the
                ' same value the tax and discount branches below test.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                'VoucherNo Columns
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                'Customer Vendor Columns
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                'Reference Columns
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                ' "HH" is the 24-hour clock, so 14:30 is stored as "14:30".
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

                'Serial Number
                Dim v As Integer = 0
                ' Renumbers every transaction row, the new one included, as 1, 2, 3 in grid order;
                ' with three lines already present the new line gets 4. This runs once per
                ' imported row, so n rows added to m existing lines renumber m+1 rows, then m+2,
                ' up to m+n.
                For v = 0 To (MainTransaction2.TransactionsTBLDataGridView.RowCount - 1)
                    MainTransaction2.TransactionsTBLDataGridView.Rows(v).Cells(14).Value = v + 1
                Next

                ' Sorting on the serial column keeps the grid in numbered order; the item cells
                ' below go to whichever row is current after this sort.
                MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)
                'Item Columns
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value

                ' Every copy here is by column position, not by name, so each index pair must
                ' match the column order of both grids. For example, cell 68 takes item cell 31
                ' and cell 26 takes item cell 15.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                ' Cells 102 to 104 copy item cells 32 to 34; cell 103 is the switch and cell 104
                ' the day count for the due date worked out next.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                ' Only the exact text "Enabled" sets a due date; any other value leaves NextDueCmb
                ' as it was and cell 105 unwritten.
                If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                    ' Val reads leading numeric text, so "30" gives 30 and a blank or non-numeric
                    ' value gives 0. A duration of 30 puts the due date 30 days after
                    ' DatePicMain's value, while 0 makes it the voucher date itself.
                    Dim duration As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                    MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(duration)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                End If
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"

                ' The tax cells depend on the company tax scheme in MdiMainFrm.ComTaxTypeLabel1.
                ' Under VAT only cell 27 can hold a rate, under GST only cells 37, 39, 41 and 43
                ' can, and with any other label text none of the five is written here.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    ' Without Tax zeroes all five rate cells, whatever the voucher type.
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    Else
                        ' The eight voucher types listed here read item cell 17, and the ten in
                        ' the next test read item cell 18. A voucher type in neither list, with
                        ' VAT and a taxed mode, leaves cell 27 and cells 37 to 43 unwritten.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                    End If
                End If
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    Else
                        ' Under GST in a taxed mode cell 27 is always zero, and the rates go to
                        ' cells 37 to 43 according to the pair of GSTTType and GSTBusType texts.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                        ' Only three pairs are matched: same state with B to B, same state with B
                        ' to C, which also fills cell 43 from item cell 22, and other state with B
                        ' to B, which fills only cell 41 from item cell 21. Any other pair, such
                        ' as INTERSTATE with B to C, writes none of cells 37 to 43.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                        End If
                        If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If

                    End If
                End If
                ' Val turns the import row's cell 1 into a number, so "5" gives 5, "2.5" gives 2.5
                ' and an empty or text cell gives 0; this is the cell made current before
                ' CalculateValues runs.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(DataGridView1.Rows(vp).Cells(1).Value)
                ' Cell 31 takes the item price column named by PricelistCombo: the four named
                ' lists read item cells 11 to 14, and PriceList01 to PriceList05 read item cells
                ' 36 to 40. Any other text leaves cell 31 unwritten.
                If MainTransaction2.PricelistCombo.Text = "Cost Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "WholeSale Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "Maximum Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList01" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(36).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList02" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(37).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList03" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(38).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList04" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(39).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList05" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(40).Value
                End If
                ' The discount rate in cell 32 follows the voucher type. For the seven types in
                ' this first list, a zero DiscPers falls back to item cell 27; for the four types
                ' in the next list, a zero DiscPers gives 0. Every other type gets 0, whatever
                ' DiscPers holds.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                    End If
                ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                    End If
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                End If
                ' Cell 33 is cell 31 times cell 32 divided by 100, computed with late-bound Object
                ' arithmetic, so a price of 250 with a rate of 10 gives 25. Both cells must
                ' already hold numbers or numeric text, which is why the price and rate steps come
                ' first.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100
                ' Cells 50 to 53 keep item cells 11 to 14, the same four columns the named price
                ' lists read, whichever list was chosen; cells 97, 99 and 101 repeat item cells 12
                ' to 14.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value

                ' Focus moves to the transaction grid and cell 28 of the new line becomes the
                ' current cell before CalculateValues is called, so that call sees this fully
                ' filled line as the current row.
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                Call MainTransaction2.CalculateValues()
            Next
            ' Clearing SearchText2 after the loop leaves the search box empty instead of holding
            ' the last imported code.
            MainTransaction2.SearchText2.Text = ""
            Me.Cursor = Cursors.Default
            ' This branch makes no database call, so the added lines stay on MainTransaction2
            ' after this form closes.
            Me.Close()

        Else
            Me.Cursor = Cursors.WaitCursor
            ' MsgBox is modal, so nothing is imported until the message is dismissed; after that,
            ' every record added costs its own database round trip.
            MsgBox("Importing may take few hours. Please wait until finish.")
            Dim gu As Integer = 0
            Dim gv, gw, gx, gy, gz As Integer
            ' Each pass below follows one pattern. It filters a binding source to the name in one
            ' import column, compares the bound text box with that name, and only when they differ
            ' adds a record, commits it and saves it at once. Because each save lands before the
            ' next row is read, a name repeated down the sheet is added once: units Kg, Kg and Box
            ' give two new unit records.
            For gu = 0 To (DataGridView1.RowCount - 1)
                ' Doubling each single quote keeps the name a valid quoted literal in the filter
                ' expression, so Men's filters as 'Men''s'. Appending "" turns a Nothing cell into
                ' an empty string before Replace.
                UnitTblBindingSource.Filter = "UnitName = '" & Replace(DataGridView1.Rows(gu).Cells(5).Value & "", "'", "''") & "'"
                ' The bound text box is the match test: it is compared with the import value, and
                ' a new unit is added whenever the two differ.
                If UnitNameTextBox.Text <> DataGridView1.Rows(gu).Cells(5).Value Then
                    UnitTblBindingSource.AddNew()
                    UnitNameTextBox.Text = DataGridView1.Rows(gu).Cells(5).Value.ToString
                    ' Validate pushes the typed name into the new row, EndEdit commits that row to
                    ' the DataTable, and Update writes it to the database; without EndEdit the row
                    ' would still be in edit when Update runs.
                    Me.Validate()
                    UnitTblBindingSource.EndEdit()
                    UnitTblTableAdapter.Update(DordaFenDBDataSet)
                End If
            Next
            ' Categories take their name from cell 6 and their default tax class from cell 13, the
            ' same column the tax-head pass later uses as TaxSpecifcID.
            For gv = 0 To (DataGridView1.RowCount - 1)
                CategoryHeadBindingSource.Filter = "CategoryName = '" & Replace(DataGridView1.Rows(gv).Cells(6).Value & "", "'", "''") & "'"
                If CategoryNameTextBox.Text <> DataGridView1.Rows(gv).Cells(6).Value Then
                    CategoryHeadBindingSource.AddNew()
                    CategoryNameTextBox.Text = DataGridView1.Rows(gv).Cells(6).Value.ToString
                    CategoryDefTaxClassTextBox.Text = DataGridView1.Rows(gv).Cells(13).Value.ToString
                    ' Assigning the integer 0 to Text stores the string "0" through implicit
                    ' conversion.
                    CategorySortTextBox.Text = 0
                    IsEnableTextBox.Text = "Enable"
                    Me.Validate()
                    CategoryHeadBindingSource.EndEdit()
                    CategoryHeadTableAdapter.Update(DordaFenDBDataSet)
                End If
            Next
            ' Manufacturer names come from cell 7, with the same filter, compare and save steps.
            For gw = 0 To (DataGridView1.RowCount - 1)
                ManufacturerTblBindingSource.Filter = "ManufacturerName = '" & Replace(DataGridView1.Rows(gw).Cells(7).Value & "", "'", "''") & "'"
                If ManufacturerNameTextBox.Text <> DataGridView1.Rows(gw).Cells(7).Value Then
                    ManufacturerTblBindingSource.AddNew()
                    ManufacturerNameTextBox.Text = DataGridView1.Rows(gw).Cells(7).Value.ToString
                    Me.Validate()
                    ManufacturerTblBindingSource.EndEdit()
                    ManufacturerTblTableAdapter.Update(DordaFenDBDataSet)
                End If
            Next
            ' Rack names come from cell 8, with the same filter, compare and save steps.
            For gx = 0 To (DataGridView1.RowCount - 1)
                RackHeadTblBindingSource.Filter = "RackName = '" & Replace(DataGridView1.Rows(gx).Cells(8).Value & "", "'", "''") & "'"
                If RackNameTextBox.Text <> DataGridView1.Rows(gx).Cells(8).Value Then
                    RackHeadTblBindingSource.AddNew()
                    RackNameTextBox.Text = DataGridView1.Rows(gx).Cells(8).Value.ToString
                    Me.Validate()
                    RackHeadTblBindingSource.EndEdit()
                    RackHeadTblTableAdapter.Update(DordaFenDBDataSet)
                End If
            Next
            ' Tax heads are keyed on cell 13 and take six rate values from cells 14 to 19. A tax
            ' ID that appears again later in the sheet keeps the rates of its first row, because
            ' the later rows find the saved record and are skipped.
            For gy = 0 To (DataGridView1.RowCount - 1)
                TaxHeadTblBindingSource.Filter = "TaxSpecifcID = '" & Replace(DataGridView1.Rows(gy).Cells(13).Value & "", "'", "''") & "'"
                If TaxSpecifcIDTextBox.Text <> DataGridView1.Rows(gy).Cells(13).Value Then
                    TaxHeadTblBindingSource.AddNew()
                    TaxSpecifcIDTextBox.Text = DataGridView1.Rows(gy).Cells(13).Value.ToString
                    PurchaseVATPerTextBox.Text = DataGridView1.Rows(gy).Cells(14).Value
                    SalesVatPerTextBox.Text = DataGridView1.Rows(gy).Cells(15).Value
                    SGSTPerTextBox.Text = DataGridView1.Rows(gy).Cells(16).Value
                    CGSTPerTextBox.Text = DataGridView1.Rows(gy).Cells(17).Value
                    IGSTPerTextBox.Text = DataGridView1.Rows(gy).Cells(18).Value
                    CessPerTextBox.Text = DataGridView1.Rows(gy).Cells(19).Value
                    Me.Validate()
                    TaxHeadTblBindingSource.EndEdit()
                    TaxHeadTblTableAdapter.Update(DordaFenDBDataSet)
                End If
            Next
            ' Items run last, after every lookup pass has saved its records. An item is keyed on
            ' the code in cell 2, and a code already saved, either before the import or earlier in
            ' the sheet, is skipped without updating its other columns.
            For gz = 0 To (DataGridView1.RowCount - 1)
                ItemHeadTblBindingSource.Filter = "ItemCode = '" & Replace(DataGridView1.Rows(gz).Cells(2).Value & "", "'", "''") & "'"
                If ItemCodeTextBox.Text <> DataGridView1.Rows(gz).Cells(2).Value Then
                    ItemHeadTblBindingSource.AddNew()
                    ' Cells 0 to 20 copy the import columns with the same index. The ones passed
                    ' through ToString throw on a Nothing value, while the others hand the raw
                    ' value to the grid cell.
                    ItemHeadTblDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(gz).Cells(0).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(1).Value = DataGridView1.Rows(gz).Cells(1).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(2).Value = DataGridView1.Rows(gz).Cells(2).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(3).Value = DataGridView1.Rows(gz).Cells(3).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(4).Value = DataGridView1.Rows(gz).Cells(4).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(5).Value = DataGridView1.Rows(gz).Cells(5).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(6).Value = DataGridView1.Rows(gz).Cells(6).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = DataGridView1.Rows(gz).Cells(7).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(8).Value = DataGridView1.Rows(gz).Cells(8).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(9).Value = DataGridView1.Rows(gz).Cells(9).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(10).Value = DataGridView1.Rows(gz).Cells(10).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(11).Value = DataGridView1.Rows(gz).Cells(11).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(12).Value = DataGridView1.Rows(gz).Cells(12).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(13).Value = DataGridView1.Rows(gz).Cells(13).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(14).Value = DataGridView1.Rows(gz).Cells(14).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(15).Value = DataGridView1.Rows(gz).Cells(15).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(16).Value = DataGridView1.Rows(gz).Cells(16).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(17).Value = DataGridView1.Rows(gz).Cells(17).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(18).Value = DataGridView1.Rows(gz).Cells(18).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(19).Value = DataGridView1.Rows(gz).Cells(19).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(20).Value = DataGridView1.Rows(gz).Cells(20).Value.ToString
                    ' Cells 21 to 34, 36 and 37 get fixed starting values that the sheet does not
                    ' supply.
                    ItemHeadTblDataGridView.CurrentRow.Cells(21).Value = "Conversion Disabled"
                    ItemHeadTblDataGridView.CurrentRow.Cells(22).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(23).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(24).Value = "Disabled"
                    ItemHeadTblDataGridView.CurrentRow.Cells(25).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(26).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(27).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(28).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(29).Value = "<Default>"
                    ItemHeadTblDataGridView.CurrentRow.Cells(30).Value = "Disabled"
                    ItemHeadTblDataGridView.CurrentRow.Cells(31).Value = "0"
                    ItemHeadTblDataGridView.CurrentRow.Cells(32).Value = "Nill"
                    ItemHeadTblDataGridView.CurrentRow.Cells(33).Value = "Continue"
                    ItemHeadTblDataGridView.CurrentRow.Cells(34).Value = "Disable"
                    ' Cell 35 joins import cells 0, 2 and 3 with single spaces, so X, C01 and Pen
                    ' give "X C01 Pen".
                    ItemHeadTblDataGridView.CurrentRow.Cells(35).Value = DataGridView1.Rows(gz).Cells(0).Value.ToString & " " & DataGridView1.Rows(gz).Cells(2).Value.ToString & " " & DataGridView1.Rows(gz).Cells(3).Value.ToString
                    ItemHeadTblDataGridView.CurrentRow.Cells(36).Value = "Supplier"
                    ItemHeadTblDataGridView.CurrentRow.Cells(37).Value = "0"
                    ' Cells 38 to 40 all repeat import cell 9, the value also written to cell 9
                    ' itself.
                    ItemHeadTblDataGridView.CurrentRow.Cells(38).Value = DataGridView1.Rows(gz).Cells(9).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(39).Value = DataGridView1.Rows(gz).Cells(9).Value
                    ItemHeadTblDataGridView.CurrentRow.Cells(40).Value = DataGridView1.Rows(gz).Cells(9).Value
                    Me.Validate()
                    ItemHeadTblBindingSource.EndEdit()
                    ' UpdateAll saves every changed table in DordaFenDBDataSet through
                    ' TableAdapterManager, where the other passes each call one table adapter; it
                    ' runs once per new item.
                    TableAdapterManager.UpdateAll(DordaFenDBDataSet)
                End If
            Next
            ' This message is reached only if no row threw an exception, and it appears after the
            ' last save.
            MsgBox("Successfully Finished.")
            Me.Cursor = Cursors.Default
            Me.Close()
        End If
    End Sub

End Class
