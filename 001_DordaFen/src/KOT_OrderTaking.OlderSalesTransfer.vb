' Moves the kitchen order lines that are marked "Serving" into the voucher grid on
' MainTransaction2, adding one transaction row for each line. Each row is filled in this order:
' header fields from the voucher form, item details from the current row of
' ItemHeadTblDataGridView, tax columns, then rate, amount and discount taken from the KOT line.
' After a row is filled, the matching KOT_Items record is set to "Completed" in the database and
' MainTransaction2 recalculates. When all lines are done, the order number is kept, the table is
' freed and this form closes. All the work goes through controls on MainTransaction2, so that form
' must already be loaded with a voucher type and tax settings chosen.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Text
Imports ZXing
Imports System.Drawing.Imaging


Partial Public Class KOT_OrderTaking
    Inherits Form

    ''' <summary>
    ''' Async Sub, so a caller cannot await it: control goes back to the caller at the first Await,
    ''' and the rest runs in steps on the UI thread. The form is hidden first so the user sees
    ''' MainTransaction2 while the rows arrive, and it is closed only after every line has been
    ''' handled.
    ''' </summary>
    Private Async Sub AddToSales()
        Me.Hide()

        Dim row As Integer = 0
        ' Walks every row of the KOT grid, including rows that will be skipped, so each row,
        ' transferred or not, adds the 200 ms pause at the end of the loop.
        For row = 0 To KOT_ItemsDataGridView1.RowCount - 1

            ' Only lines whose cell 9, trimmed, equals "Serving" exactly are transferred. Other
            ' statuses, or a value that differs only in case, are skipped and their KOT_Items
            ' status is left unchanged.
            If KOT_ItemsDataGridView1.Rows(row).Cells(9).Value.ToString.Trim = "Serving" Then

                ' The KOT line's item code from cell 10 goes into the item-code search. Every read
                ' from ItemHeadTblDataGridView.CurrentRow further down assumes that grid is
                ' already on the item matching this code.
                MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                MainTransaction2.SearchText2.Text = KOT_ItemsDataGridView1.Rows(row).Cells(10).Value

                ' AddNew appends a blank row through the binding source. All the CurrentRow writes
                ' that follow assume the grid's current row is this new row.
                MainTransaction2.TransactionsTBLBindingSource.AddNew()


                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes" ' NewSlNolbl
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes" ' NewSlNolbl

                ' Header values are copied from MainTransaction2's controls into every item row,
                ' so each line carries its own copy of title, voucher type, number, party, tax
                ' number, reference and date.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                ' The "HH" format is 24-hour, so 14:30 is stored as
                ' "14:30".
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                ' Price list, employee, payment mode and user come from the voucher form as they
                ' stand now; changing those controls later does not update rows already added.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
                ' The branch comes from MdiMainFrm rather than MainTransaction2.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

                ' Renumbers column 14 as 1..N over all rows in their current display order, then
                ' sorts by that column. Because the numbers follow the current order, the sort
                ' keeps the rows where they are. For example, three rows get 1, 2 and 3, and the
                ' new row is last.
                Dim XRow As Integer = 0
                For XRow = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    MainTransaction2.TransactionsTBLDataGridView.Rows(XRow).Cells(14).Value = XRow + 1
                Next XRow
                MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

                ' The KOT name is routed through TempKOTNameLBL, so after the loop that label
                ' holds the name from the last transferred line.
                MainTransaction2.TempKOTNameLBL.Text = KOT_ItemsDataGridView1.Rows(row).Cells(11).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.TempKOTNameLBL.Text
                ' From here, item master values are copied by position from the item grid's
                ' current row. If that row is not the searched item, every one of these columns
                ' gets the wrong item's data.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value ' Item Code
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value ' Account Position
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value ' Item Head Ac Structure
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value 'Item Name
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value 'STKLOC

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value 'Present Stock
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value 'Status
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value 'Status
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value

                ' A due date is computed only when item column 33 (copied into column 103) reads
                ' "Enabled". Otherwise column 105 keeps whatever the new row held.
                If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                    ' Val reads the leading number of the text and gives 0 for text that is not
                    ' numeric, so a missing day count makes the due date equal to the voucher
                    ' date.
                    Dim DueDating As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)

                    Dim sdate As Date = MainTransaction2.DatePicMain.Value
                    Dim ResultDate As Date

                    ' Example: a voucher date of 1 March plus 30 gives 31 March. Writing it to
                    ' NextDueCmb first means the form's due-date control shows the same value that
                    ' is stored in column 105.
                    ResultDate = sdate.AddDays(DueDating)
                    MainTransaction2.NextDueCmb.Value = ResultDate
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
                End If

                ' Column 111 is set to "0" here and again further down, so the later write is the
                ' one that stands.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0" 'Vat Description

                'This Is For VAT
                '~~~~~~~~~~~~~~~

                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                    ' "Without Tax" zeroes the tax columns whatever the voucher type.
                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" ' When Purchase  Account Position = Output Tax
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                    Else
                        ' For these eight inbound voucher types, column 27 takes item column 17.
                        ' The other rate columns are zeroed because VAT uses only column 27.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value ' When Purchase  Account Position = Output Tax
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"     '   Purchase VAT  RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                        End If

                        ' For these ten outbound voucher types, column 27 takes item column 18. A
                        ' voucher type in neither list leaves column 27 and the rate columns as
                        ' the new row had them.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value ' When Sales   Account Position = Input Tax

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"     '     Sales VAT RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"     '     Sales VAT RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"     '     Sales VAT RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"     '     Sales VAT RCM Ay Intra Taxable Inter Taxable RCM Ay Intra Tax Amt Inter Tax Amt
                        End If
                    End If
                End If

                ' GST never uses column 27; the split depends on the pair of values in GSTTType
                ' and GSTBusType.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

                    If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0" ' Sales Cgst
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0" ' Sales Sgst
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" ' Sales IGST
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" ' Sales CESS
                    Else
                        ' Column 27 is zeroed before the split, so it stays 0 whichever GST case
                        ' applies.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" ' When Purchase  Account Position = Output Tax
                        ' Same state, B to B: central and state rates from item columns 19 and 20,
                        ' with no cess.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value ' Sales Cgst
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value ' Sales Sgst
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" ' Sales IGST
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0" ' Sales CESS
                        End If
                        ' Same state, B to C: as B to B, plus cess from item column 22.
                        If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value ' Sales Cgst
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value ' Sales Sgst
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0" ' Sales IGST
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value ' Sales CESS
                        End If

                        ' Other state, B to B: only the integrated rate from item column 21. Any
                        ' pair other than these three leaves columns 37 to 43 unchanged from the
                        ' new row.
                        If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value ' Sales IGST
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                        End If
                    End If
                End If

                ' Rate and amount are taken from the KOT line itself (cells 16 and 18), not from
                ' the item master. Val turns blank or non-numeric text into 0.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(KOT_ItemsDataGridView1.Rows(row).Cells(16).Value) 'Purchase Rate

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(KOT_ItemsDataGridView1.Rows(row).Cells(18).Value) ' Amount
                ' Discount percent depends on the voucher type. On sales-side types, a DiscPers of
                ' 0 falls back to the item's default discount in item column 27, and any other
                ' value overrides it.
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(27).Value ' Disc (%)
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text) ' Disc (%)
                    End If
                ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0 ' Disc (%)
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text) ' Disc (%)
                    End If
                Else
                    ' Every other voucher type gets no discount.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0 ' Disc (%)
                End If

                ' Discount amount = amount × percent / 100. For example, an amount of 250 at 10
                ' gives 25. It relies on columns 31 and 32 having been set just above.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100 'Disc Amt
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value ' 'But Price 1
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value ' 'But Price 2
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value ' 'But Price 3
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value ' 'But Price 4
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value ' 'Selling Price 1
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value 'Unit

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value ' HSN Code

                ' The stock location in column 76 comes from the form's combo, while column 68
                ' above holds the item master's own location.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text

                ' Item columns 12, 13 and 14 are copied again into 97, 99 and 101, so those
                ' columns match columns 51 to 53.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
                ' Columns 111 to 114 are reset to "0" here, after the tax section, so no branch
                ' above can leave a value in them.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
                ' Column 121 is written as the number 0, while neighbouring columns get the text
                ' "0".
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0 ' "Tax Inclusive Price" 

                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value 'HSN TYPE

                ' Columns 123, 125 and 127 are filled from item column 11 only when they are
                ' DBNull, Nothing or numerically 0, so a non-zero value already there is kept.
                ' OrElse stops at the first true test, so Val is not reached for a DBNull or
                ' Nothing cell.
                If IsDBNull(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) OrElse MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value Is Nothing OrElse Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                End If
                If IsDBNull(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) OrElse MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value Is Nothing OrElse Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                End If
                If IsDBNull(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) OrElse MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value Is Nothing OrElse Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
                End If

                ' A new connection is opened for each transferred line, using the connection
                ' string held in Form1.DTConText's text, and it is disposed by the Using block
                ' before the next line.
                Using Con As New SqlConnection(Form1.DTConText.Text)
                    Con.Open()
                    Dim Query As String
                    ' The status update is matched on branch, order number, main order number and
                    ' serial number together, so only the one KOT_Items record for this line
                    ' changes. If no record matches, nothing is updated and no error is raised.
                    Query = "UPDATE KOT_Items SET Status = @Status WHERE Branch = @Branch AND OrderNo = @OrderNo AND OrderMainNo = @OrderMainNo AND SN = @SN"

                    Using Command As New SqlCommand(Query, Con)
                        Command.Parameters.AddWithValue("@Status", "Completed")
                        ' Key values come from KOT grid cells 1, 3, 4 and 0. They are passed as
                        ' parameters, not joined into the SQL text.
                        Command.Parameters.AddWithValue("@Branch", KOT_ItemsDataGridView1.Rows(row).Cells(1).Value) ' Branch
                        Command.Parameters.AddWithValue("@OrderNo", KOT_ItemsDataGridView1.Rows(row).Cells(3).Value) ' Order Number
                        Command.Parameters.AddWithValue("@OrderMainNo", KOT_ItemsDataGridView1.Rows(row).Cells(4).Value) ' OrderMainNo
                        Command.Parameters.AddWithValue("@SN", KOT_ItemsDataGridView1.Rows(row).Cells(0).Value) ' Serial Number
                        ' ExecuteNonQuery is synchronous, so the UI thread waits for the database
                        ' on each line. An exception here ends the method, leaving the grid row
                        ' already added while this line's status stays unchanged.
                        Command.ExecuteNonQuery()
                    End Using
                End Using

                ' Focus moves to the grid and the current cell is set to column 28 before
                ' CalculateValues runs, so the calculation sees the fully filled new row as
                ' current. It runs once for each transferred line.
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                MainTransaction2.CalculateValues()

            End If

            ' The pause hands control back to the message loop for 200 ms on every row, including
            ' skipped ones, so 10 KOT rows add about 2 seconds in all.
            Await Task.Delay(200) ' Let it breathe

        Next row
        ' The order number is read from cell 19 of the orders grid's current row after the loop,
        ' before the table is released.
        ordernotemp = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString

        ' The table is freed only after every line has been processed. The search text is then
        ' cleared so MainTransaction2 is not left holding the last item code.
        MakeTableVaccant()
        MainTransaction2.SearchText2.Text = ""

        ' Close runs last, after the database updates and the table release have finished.
        Me.Close()

    End Sub

End Class
