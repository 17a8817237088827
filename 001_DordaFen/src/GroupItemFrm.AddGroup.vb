' Writes a group of items into the transaction grid of the MainTransaction2 form when the Add
' button is clicked. It adds one head line for the item in ItemCode.Text and then one line for
' each component row of ItemGroupTblDataGridView. Each line follows the same steps: set the item
' search text, call AddNew on TransactionsTBLBindingSource, copy the voucher header from
' MainTransaction2's controls, and copy item fields from the current row of
' ItemHeadTblDataGridView into fixed column positions. Tax, price and discount columns are chosen
' from MdiMainFrm's tax type label, the tax mode, GST type, price list and voucher type. The
' checked radio button decides whether the head line or the component lines carry the price.
' Afterwards the search controls are restored and this form closes.
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class GroupItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole group insert runs from this handler and does nothing until the quantity check
    ''' passes. The head item comes from ItemCode.Text. The components come from every row of
    ''' ItemGroupTblDataGridView, where column 2 holds a component's item code and column 3 its
    ''' quantity for one group. Each block of CurrentRow assignments below writes into the row that
    ''' the AddNew just before it has made current.
    ''' </summary>
    Private Sub AddGroup_Click(sender As Object, e As EventArgs) Handles AddGroup.Click

        ' Val reads only the leading number of the text and returns 0 for blank or non-numeric
        ' text. An empty box, "abc" or "0" all stop here with the prompt and add no lines, while
        ' "3kg" reads as 3 and passes. A negative quantity is not rejected and carries into every
        ' quantity written below.
        If Val(GroupQtyText.Text) = 0 Then
            ' No line is added and the form stays open, so the user can correct the quantity and
            ' click again.
            MsgBox("Please Enter Qty")

        Else
            ' RowCount is compared with the string "0", which VB converts for a numeric
            ' comparison. When the grid has no rows nothing is removed. Otherwise the item the
            ' binding source currently points at is removed before any group line is added, so
            ' each Add click takes one existing line out of the list first.
            If MainTransaction2.TransactionsTBLDataGridView.RowCount = "0" Then
            Else
                ' RemoveCurrent acts on the binding source's current position, which is the row
                ' the grid shows as current at the moment of the click.
                MainTransaction2.TransactionsTBLBindingSource.RemoveCurrent()
            End If

            ' In RadioButton2 mode the head line is priced from the selected price list, and the
            ' component lines are written with a price of 0. The RadioButton1 test further down is
            ' a separate If, so it is evaluated after this block has finished.
            If RadioButton2.Checked = True Then

                'ADDITION

                MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                ' The search mode is forced to item code search and the head item's code is placed
                ' in SearchText2 before AddNew. The item columns copied further down are read from
                ' ItemHeadTblDataGridView's current row, so they describe whichever item that grid
                ' has current once this search text has been set.
                MainTransaction2.SearchText2.Text = ItemCode.Text
                ' AddNew appends a transaction row and makes it the current one. Every CurrentRow
                ' assignment up to the next AddNew fills this row, starting with the two impact
                ' flags in columns 118 and 119.
                MainTransaction2.TransactionsTBLBindingSource.AddNew()
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes" 'Addition Stock Impact
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes" 'Addition GL Impact
                ' Columns 1 to 13 repeat the voucher header on each line: title, voucher type,
                ' voucher number, party, tax number, reference, date, time, price list name,
                ' employee, payment mode, user and branch. They are copied from the controls as
                ' they stand at click time.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                ' The voucher type comes from column 1 of the current VoucherSettingTBL row. The
                ' same cell is compared against the voucher-type lists below to pick the VAT rate
                ' and the discount rule.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                ' "HH" is the 24-hour clock, so 14:30 is stored as "14:30".
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                ' The price list name stored here is the same PricelistCombo text that later
                ' selects which item column becomes the line price.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                ' The branch comes from the MDI parent form, so every line of the group gets the
                ' branch shown there at the time of the click.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                ' Renumbers column 14 for every grid row from 1 upward in the current display
                ' order, including the row just added. For example, a grid showing four rows gets
                ' 1, 2, 3 and 4 from top to bottom.
                Dim b As Integer = 0
                For b = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    MainTransaction2.TransactionsTBLDataGridView.Rows(b).Cells(14).Value = b + 1
                Next
                ' Sorting ascending on the serial just written keeps the rows in the order they
                ' were numbered, and it leaves column 14 as the grid's sort key while the
                ' remaining group lines are added.
                MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)


                ' Columns 15 to 23 take item columns 1 to 6 and 8 to 10. Item column 7 is skipped
                ' here and goes to column 59 further down. The head line copies column 15
                ' unchanged, whereas component lines get four leading spaces.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                ' Column 68 takes item column 31, and column 26 on the next line takes item column
                ' 15, so the destination order does not follow the source order.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value

                ' Columns 102 to 104 take item columns 32 to 34. Column 103 acts as a switch and
                ' column 104 as a day count for the due date worked out next.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                ' A due date is set only when column 103 holds exactly "Enabled". Val turns column
                ' 104 into a day count: blank or non-numeric text gives 0 and "30" gives 30. That
                ' many days are added to the voucher date, and the result goes to both NextDueCmb
                ' and column 105. With any other value, column 105 keeps what AddNew gave it.
                If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                    Dim Temp As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                    ' NextDueCmb is overwritten on each enabled line, so after the handler it
                    ' shows the date of the last line that had the switch on.
                    MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(Temp)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                End If
                ' Column 106 takes item column 35 whether or not the due date rule applied.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                ' Column 111 is zeroed here, and again later together with the other second and
                ' third discount columns.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                ' Column 27 holds the VAT rate, and columns 37, 39, 41 and 43 hold the CGST, SGST,
                ' IGST and CESS rates. MdiMainFrm's tax type label selects the VAT block or the
                ' GST block. If the label holds any other text, neither block runs and all five
                ' columns keep the values AddNew gave the row.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                    ' "Without Tax" sets all five rates to zero, whatever the voucher type.
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                    Else

                        ' With tax under VAT, the voucher type decides which item rate is used.
                        ' The types in this list take item column 17: Purchase, Receipt Note,
                        ' Stock Adjustment IN, Opening Stock, Production, Sales Return, Purchase
                        ' Order and Physical Stock. The GST rate columns are zeroed. A voucher
                        ' type that is in neither this list nor the next leaves column 27
                        ' untouched.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                            ' Item column 17 feeds the VAT rate only for the first list of voucher
                            ' types. The second list below reads item column 18.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        End If

                        ' This second list takes the VAT rate from item column 18: Sales, Job
                        ' Card, Stock Adjustment OUT, Delivery Note, Purchase Return, Quotation,
                        ' Proforma Invoice, Stock Transfer, Sales Order and Location Transfer. The
                        ' two lists share no entry, so at most one of these two Ifs fires for a
                        ' line.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then

                            ' Sales Return sits in the first list and Purchase Return in this one,
                            ' so each return takes the opposite item rate column from its base
                            ' voucher type.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        End If

                    End If

                End If
                ' The GST block is tested separately after the VAT block. The label cannot equal
                ' both strings, so only one of the two blocks writes the rates.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                        ' Without tax, the GST case clears the same five columns as the VAT case
                        ' does.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                    Else

                        ' With tax under GST the VAT rate is 0, and the GST transaction type and
                        ' business type choose among the three cases below. If the text in those
                        ' controls matches none of them, for example "INTERSTATE - OTHER STATE"
                        ' with "B to C", columns 37 to 43 keep their earlier values.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"

                        ' Same-state B to B takes CGST from item column 19 and SGST from item
                        ' column 20, with IGST and CESS set to zero.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                        ' Same-state B to C matches the B to B case, except that CESS is taken
                        ' from item column 22 instead of being zeroed.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                        End If
                        ' Other-state B to B sets only IGST, from item column 21; CGST, SGST and
                        ' CESS are set to zero.
                        If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                    End If
                End If

                ' The head line's quantity is the group quantity itself, so 5 groups gives 5 on
                ' this line. Component lines multiply the group quantity by their own quantity per
                ' group.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(GroupQtyText.Text)

                ' The price in column 31 is chosen by the exact price list name: Cost Price reads
                ' item column 11, Retail Price 12, WholeSale Price 13 and Maximum Retail Price 14.
                ' The ifs are independent and test the same text, so at most one of them matches.
                If MainTransaction2.PricelistCombo.Text = "Cost Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                End If

                If MainTransaction2.PricelistCombo.Text = "Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                End If

                If MainTransaction2.PricelistCombo.Text = "WholeSale Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                End If
                ' A name that matches none of these ifs leaves column 31 as AddNew made it.
                If MainTransaction2.PricelistCombo.Text = "Maximum Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                End If

                ' PriceList01 to PriceList05 map in order to item columns 36 to 40.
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

                ' Column 32 holds the discount percentage. For the sales-side voucher types in
                ' this list, a nonzero DiscPers overrides the item's own discount from item column
                ' 27. For example, a Sales voucher with DiscPers blank and item column 27 equal to
                ' 4 gives 4, while DiscPers "2.5" gives 2.5.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    ' Val treats a blank or non-numeric DiscPers as 0, so only a readable nonzero
                    ' number overrides the item value.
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
                    ' Voucher types in neither list, such as Stock Transfer or Opening Stock, get
                    ' no discount percentage.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                End If

                ' The discount value is price × percentage / 100, using the two cells just set.
                ' For example, a price of 250 and a discount of 4 gives 250 × 4 / 100 = 10.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value / 100
                ' The head line gets 0 in column 50. In this mode the component lines instead take
                ' item column 44, or item column 11 when column 44 holds no number.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0    'ItemDiscPer
                ' Columns 51 to 53 and 97, 99 and 101 read item columns 12, 13 and 14, the same
                ' item columns that feed the Retail, WholeSale and Maximum Retail price choices
                ' above. The trailing comments name the destination columns.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'CreditPeriod 
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'MaxCreditPeriod 
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'CheckItem Reorder
                ' Columns 58 and 59 take item columns 29 and 7; column 59 is where item column 7,
                ' skipped in the first block, ends up.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value 'CheckItem Reorder
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value 'CheckItem Reorder
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value 'ItemPos
                ' The stock location comes from MainTransaction2's StkLocCombo text, not from the
                ' item, so every line of one group gets the same location.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text 'Stocklocation
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'literQty
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'Foc Qty
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'Dumensive Qty
                ' Columns 111 to 114 are reset to the string "0" on every line, so no second or
                ' third discount carries over into a new line.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0" 'Disc Per2
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0" 'Disc Value2
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0" 'Disc Per3
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0" 'Disc Value3
                ' Columns 120 and 122 take item columns 43 and 42, and column 121 is set to 0 for
                ' every line.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value 'ExpiryLimit
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0 'CreditDays
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value 'SerialMode
                ' Focus moves to the transaction grid, and the quantity cell of the new row
                ' becomes current before CalculateValues runs.
                MainTransaction2.TransactionsTBLDataGridView.Focus()

                ' Making column 28 the current cell leaves the quantity of the line just added
                ' selected.
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)

                ' CalculateValues runs once for each added line, after all of its cells are
                ' written. Moving the call above the assignments would let it run on a partly
                ' filled row.
                MainTransaction2.CalculateValues()

                ' The component loop adds one line per row of ItemGroupTblDataGridView, in that
                ' grid's order, and repeats the head line's steps for each. If the component grid
                ' is empty, only the head line is added.
                Dim p As Integer = 0

                For p = 0 To ItemGroupTblDataGridView.RowCount - 1 Step +1

                    MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                    ' Each pass puts the component's code from column 2 into SearchText2 before
                    ' AddNew. The item columns read on this pass therefore come from whatever row
                    ' ItemHeadTblDataGridView has current after this code is set, not from the
                    ' head item.
                    MainTransaction2.SearchText2.Text = ItemGroupTblDataGridView.Rows(p).Cells(2).Value
                    ' Each component gets its own new row. The previous line keeps what was
                    ' written to it, because every later assignment goes through the new
                    ' CurrentRow.
                    MainTransaction2.TransactionsTBLBindingSource.AddNew()
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes" 'Addition Stock Impact
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes" 'Addition GL Impact
                    ' The voucher header columns are copied again for each component, so all lines
                    ' of the group carry the same header values.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                    ' Every pass renumbers the whole grid, so the serials stay 1 to N after each
                    ' component is appended. With a head item and three components, the
                    ' renumbering runs four times, each time over a grid that has grown by one
                    ' line.
                    Dim d As Integer = 0
                    For d = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1 Step +1
                        MainTransaction2.TransactionsTBLDataGridView.Rows(d).Cells(14).Value = d + 1
                    Next
                    ' The re-sort after each append keeps the column 14 order in step with the
                    ' numbers just assigned.
                    MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                    ' ItemVCno holds item column 44 for the column 50 choice further down. It is
                    ' declared on each pass and assigned before it is read.
                    Dim ItemVCno As Object

                    ' Four spaces are put in front of the value copied to column 15 for component
                    ' lines, which sets them apart from the head line, where the value is copied
                    ' unchanged.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = "    " + MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                    ' The due date is worked out for each component on its own, from that
                    ' component's own columns 103 and 104.
                    If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                        Dim Temp As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                        MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(Temp)
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                    End If
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                    ' The component line goes through the same VAT rules as the head line: zero
                    ' rates without tax, otherwise item column 17 or 18 depending on which
                    ' voucher-type list holds the voucher type.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                        If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        Else
                            ' This is the same eight-type list as for the head line, read from the
                            ' same VoucherSettingTBL cell, so all lines of one group fall into the
                            ' same list.
                            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value 'VAT Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                            End If


                            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then

                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value 'VAT Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                            End If

                        End If
                    End If
                    ' The GST rules for the component line match the head line's: all rates are
                    ' zero without tax, and otherwise the VAT rate is zero and the other rates
                    ' depend on transaction type and business type.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

                        If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        Else


                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"

                            ' Same-state B to B for a component: CGST and SGST come from item
                            ' columns 19 and 20.
                            If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                            End If
                            ' Same-state B to C for a component also picks up CESS from item
                            ' column 22.
                            If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                            End If
                            ' Other-state B to B for a component keeps only IGST, from item column
                            ' 21.
                            If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                            End If
                        End If
                    End If

                    ' A component's quantity is its quantity per group from column 3 times the
                    ' group quantity, both read through Val. For example, 2 per group and 5 groups
                    ' gives 10, while a blank or non-numeric column 3 gives 0.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(ItemGroupTblDataGridView.Rows(p).Cells(3).Value) * Val(GroupQtyText.Text)
                    ' In RadioButton2 mode component lines carry a price of 0, so for any numeric
                    ' percentage in column 32 the discount value worked out below comes to 0.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0

                    ' The discount percentage follows the same voucher-type lists as the head
                    ' line, and it is stored even though the price is 0.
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

                    ' The value is computed from the price of 0 just set, so a discount of 4 gives
                    ' 0 × 4 / 100 = 0.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value / 100
                    ' Column 50 takes item column 44 when it holds a nonzero number, and falls
                    ' back to item column 11 when column 44 is Nothing, DBNull, blank or zero.
                    ItemVCno = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                    ' OrElse stops at the first true test, so Convert.ToDecimal runs only on
                    ' non-blank values. Text that is not a number, such as "n/a", makes it throw a
                    ' FormatException.
                    If ItemVCno Is Nothing OrElse IsDBNull(ItemVCno) OrElse ItemVCno.ToString.Trim() = "" OrElse Convert.ToDecimal(ItemVCno) = 0 Then
                        ' Item column 11 is also the column the Cost Price list reads, so this
                        ' fallback fills column 50 with the same value a Cost Price lookup would
                        ' give.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(44).Value     'ItemDiscPer
                    End If
                    ' The remaining item columns are copied into the same positions as on the head
                    ' line.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'CreditPeriod 
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'MaxCreditPeriod 
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value 'ItemPos
                    ' The stock location is shared with the head line because it comes from the
                    ' same combo box.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text 'Stocklocation
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'literQty
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'Foc Qty
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'Dumensive Qty

                    ' The second and third discount pairs start at "0" for every component.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0" 'Disc Per2
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0" 'Disc Value2
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0" 'Disc Per3
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0" 'Disc Value3
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value 'ExpiryLimit
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0 'CreditDays
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value 'SerialMode
                    MainTransaction2.TransactionsTBLDataGridView.Focus()

                    ' As on the head line, focus and the quantity cell are set before
                    ' CalculateValues runs for this component.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)

                    ' CalculateValues runs for each component right after that component's row is
                    ' complete and before the next AddNew.
                    MainTransaction2.CalculateValues()

                Next


                ' After the last component the search box is cleared, undoing the per-line search
                ' setup.
                MainTransaction2.SearchText2.Text = ""
                ' The search mode is restored to the text held in this form's SearchSelection
                ' control, replacing the "Item Code Search" setting applied for each line.
                MainTransaction2.ItemSearchModeComboBox.Text = SearchSelection.Text
                ' Closing the form does not end the Sub; control continues to the RadioButton1
                ' test below.
                Me.Close()

            End If

            ' In RadioButton1 mode the head line is written with a price of 0 and the components
            ' are priced from the selected price list, the reverse of the RadioButton2 block.
            If RadioButton1.Checked = True Then
                'ADDITION
                MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                ' The head item is set up as in the other mode: item code search with
                ' ItemCode.Text, then AddNew.
                MainTransaction2.SearchText2.Text = ItemCode.Text
                MainTransaction2.TransactionsTBLBindingSource.AddNew()
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes" 'Addition Stock Impact
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes" 'Addition GL Impact
                ' Voucher header columns 1 to 13 are written the same way as for every other line.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                ' Column 14 is renumbered for the whole grid and the grid re-sorted on it, so the
                ' rows keep their numbered order.
                Dim c As Integer = 0
                For c = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    MainTransaction2.TransactionsTBLDataGridView.Rows(c).Cells(14).Value = c + 1
                Next
                MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                ' The head item fields are copied unchanged, without the four-space prefix that
                ' component lines get in column 15.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value

                ' The due date rule is the same as elsewhere: only "Enabled" in column 103 sets
                ' column 105 to the voucher date plus Val of column 104 days. Assigning to an
                ' Integer rounds a fractional Val, so "7.6" gives 8 days.
                If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                    Dim Temp As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                    MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(Temp)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                End If
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                ' For the head line, VAT rates are zero without tax; otherwise item column 17 or
                ' 18 is used, depending on which voucher-type list holds the current voucher type.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                    Else

                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        End If

                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        End If

                    End If

                End If
                ' For the head line under GST, the VAT rate is zero when taxed, and an interstate
                ' B to C sale matches none of the cases here.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                    Else

                        ' Under GST with tax, the head line's VAT rate is zero before the GST
                        ' cases run.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"

                        ' The same-state cases share item columns 19 and 20 for CGST and SGST.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                        End If
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                        End If
                        ' The interstate B to B case leaves IGST as the only nonzero rate.
                        If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                        End If
                    End If
                End If

                ' The head line's quantity equals the group quantity. Its price is fixed at 0 in
                ' this mode, so no price list lookup is made for it.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(GroupQtyText.Text)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                ' The discount percentage is chosen by voucher type as in the other mode, and it
                ' is stored even though the price is 0.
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

                ' With a price of 0 the discount value comes to 0, for example 0 × 5 / 100 = 0.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value / 100

                ' The head line's column 50 is 0 in this mode as well; only component lines use
                ' item column 44 or 11.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0    'ItemDiscPer
                ' The remaining item columns go into the same positions as on the RadioButton2
                ' head line.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'CreditPeriod 
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'MaxCreditPeriod 
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'CheckItem Reorder
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value 'CheckItem Reorder
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value 'CheckItem Reorder
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value 'ItemPos
                ' The stock location again comes from the combo box, not from the item.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text 'Stocklocation
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'literQty
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'Foc Qty
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'Dumensive Qty
                ' The second and third discount columns are reset to "0" on the head line.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0" 'Disc Per2
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0" 'Disc Value2
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0" 'Disc Per3
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0" 'Disc Value3
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value 'ExpiryLimit
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0 'CreditDays
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value 'SerialMode
                ' Focus, quantity cell and CalculateValues are applied to the head line in that
                ' order, before any component is added.
                MainTransaction2.TransactionsTBLDataGridView.Focus()


                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)


                ' Because the head line is complete before this call, CalculateValues sees a price
                ' of 0 for it in this mode.
                MainTransaction2.CalculateValues()

                ' The component loop for this mode adds one line per ItemGroupTblDataGridView row.
                ' An empty grid leaves only the zero-priced head line.
                Dim q As Integer = 0
                For q = 0 To ItemGroupTblDataGridView.RowCount - 1 Step +1
                    'ADDITION
                    MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                    ' The component code from column 2 goes into SearchText2 before AddNew, as in
                    ' the other loop.
                    MainTransaction2.SearchText2.Text = ItemGroupTblDataGridView.Rows(q).Cells(2).Value
                    MainTransaction2.TransactionsTBLBindingSource.AddNew()
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes" 'Addition Stock Impact
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes" 'Addition GL Impact
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                    ' This b is declared inside this loop, separate from the b in the RadioButton2
                    ' block. It renumbers the grid after each component is appended.
                    Dim b As Integer = 0
                    For b = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1 Step +1
                        MainTransaction2.TransactionsTBLDataGridView.Rows(b).Cells(14).Value = b + 1
                    Next
                    ' The re-sort keeps the grid ordered by the new serials after every component
                    ' line.
                    MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                    Dim ItemVCno As Object
                    ' The component name cell gets the four-space prefix here too.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = "    " + MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
                    ' The due date is handled for each component line; once the loop ends,
                    ' NextDueCmb holds the date from the last enabled line.
                    If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                        Dim Temp As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                        MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(Temp)
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                    End If
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                    ' Component VAT rates follow the same two voucher-type lists as every other
                    ' line.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                        If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        Else
                            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value 'VAT Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                            End If

                            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then

                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value 'VAT Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                            End If

                        End If
                    End If
                    ' Component GST rates follow the same transaction-type and business-type cases
                    ' as every other line.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

                        If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" 'VAT Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage

                        Else

                            ' The VAT rate is zeroed under GST with tax before the three GST cases
                            ' are tried.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"

                            If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                            End If
                            If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                            End If
                            If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" 'Input CGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" 'Input SGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value 'Input IGST Percentage
                                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" 'Input CESS Percentage
                            End If
                        End If
                    End If

                    ' The quantity per group is multiplied by the group quantity, for example 3
                    ' per group × 4 groups = 12.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(ItemGroupTblDataGridView.Rows(q).Cells(3).Value) * Val(GroupQtyText.Text)
                    ' Unlike the other mode, each component here is priced from the price list,
                    ' using the same name-to-column mapping as the RadioButton2 head line.
                    If MainTransaction2.PricelistCombo.Text = "Cost Price" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                    End If

                    ' A price list name that matches none of these ifs leaves column 31 as AddNew
                    ' set it, instead of forcing it to 0.
                    If MainTransaction2.PricelistCombo.Text = "Retail Price" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                    End If

                    If MainTransaction2.PricelistCombo.Text = "WholeSale Price" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                    End If
                    If MainTransaction2.PricelistCombo.Text = "Maximum Retail Price" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                    End If

                    ' PriceList01 to PriceList05 again map to item columns 36 to 40.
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
                    ' The discount percentage rules are applied again for the component line.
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

                    ' The discount value now uses the real component price, for example a price of
                    ' 120 with 5 % gives 120 × 5 / 100 = 6.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value / 100
                    ' Column 50 uses item column 44 when it holds a nonzero number, and otherwise
                    ' falls back to item column 11. A non-blank value in column 44 that is not a
                    ' number throws in Convert.ToDecimal.
                    ItemVCno = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(44).Value
                    If ItemVCno Is Nothing OrElse IsDBNull(ItemVCno) OrElse ItemVCno.ToString.Trim() = "" OrElse Convert.ToDecimal(ItemVCno) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(44).Value     'ItemDiscPer
                    End If

                    ' Credit, reorder, position, location and quantity-related columns are copied
                    ' into the same positions as on every other line.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'CreditPeriod 
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'MaxCreditPeriod 
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value 'CheckItem Reorder
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value 'ItemPos
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text 'Stocklocation
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value 'literQty
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value 'Foc Qty
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value 'Dumensive Qty
                    ' The second and third discount pairs start at "0" as strings, as on every
                    ' other line.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0" 'Disc Per2
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0" 'Disc Value2
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0" 'Disc Per3
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0" 'Disc Value3
                    ' Columns 120 and 122 take item columns 43 and 42, and column 121 is set to 0.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value 'ExpiryLimit
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0 'CreditDays
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value 'SerialMode
                    MainTransaction2.TransactionsTBLDataGridView.Focus()


                    ' The quantity cell of the component just added becomes current before the
                    ' calculation runs.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)

                    ' CalculateValues runs once for each component, after its price, quantity and
                    ' discount are in place.
                    MainTransaction2.CalculateValues()


                Next


                ' The search controls are put back to their state from before the group was added.
                MainTransaction2.SearchText2.Text = ""
                MainTransaction2.ItemSearchModeComboBox.Text = SearchSelection.Text
                ' The form closes as the last step of the handler in this mode.
                Me.Close()

            End If

        End If

    End Sub

End Class
