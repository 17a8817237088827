' Copies the rows of KOT_ItemsDataGridView1 onto the voucher open in MainTransaction2, one new
' line of TransactionsTBLDataGridView per row, and then sets each copied row's KOT_Items record to
' Completed in the database. For each row it puts the item code in MainTransaction2's search box.
' It adds a line and fills it from three sources: MainTransaction2's header controls, the current
' row of ItemHeadTblDataGridView, and the row's own quantity and rate. Every write targets the
' transactions grid's CurrentRow, so the new line must be current before filling starts, and the
' item grid must already point at the searched item. When the loop ends, it clears the search box,
' calls MakeTableVaccant if any row was processed, and closes the form it hid at the start.
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every row of KOT_ItemsDataGridView1 into MainTransaction2 as a new transaction line,
    ''' marks it Completed, frees the table and closes this form. As an Async Sub it returns to its
    ''' caller at the first Await, and the remaining rows are added later on the UI thread.
    ''' </summary>
    Private Async Sub AddToSales()
        ' The form is hidden at once and closed only after the last row, so the user sees
        ' MainTransaction2 fill up; if a row throws, Me.Close is never reached and the form stays
        ' hidden.
        Me.Hide()
        ' k always equals l; it is still counted separately because its final value, not l, tells
        ' the code after the loop whether any row was processed.
        Dim k As Integer = 0
        ' The upper bound is read once, when the loop starts; with an empty grid the body never
        ' runs, k stays 0 and the form just closes.
        For l = 0 To KOT_ItemsDataGridView1.RowCount - 1
            ' Item-code mode is set before the code is typed, so the search on SearchText2 runs by
            ' code rather than by another mode.
            MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
            ' Cell 10 of the KOT row is the item code; every ItemHeadTblDataGridView.CurrentRow
            ' read below assumes that grid now points at the item for this code.
            MainTransaction2.SearchText2.Text = KOT_ItemsDataGridView1.Rows(k).Cells(10).Value
            ' AddNew creates the data row; all writes that follow go to CurrentRow, so they depend
            ' on the new row being the current one after this call.
            SelectNewRow(MainTransaction2.TransactionsTBLDataGridView, MainTransaction2.TransactionsTBLBindingSource.AddNew())
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
            ' Cells 1 to 13 repeat the voucher header on every line, so each line carries the same
            ' title, voucher type, number, party, date, time, price list, employee, payment mode,
            ' user and branch.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            ' Cell 2 takes the voucher type from VoucherSettingTBLDataGridView, the same value
            ' that later picks the tax and discount branches.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
            ' "HH" is the 24-hour clock, so 14:30 is stored as "14:30" and 02:30 as "02:30".
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

            'NOW SAVE SERIAL NO...
            For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                ' Every line, old and new, is renumbered 1..N in display order on each pass: lines
                ' A, B, C become 1, 2, 3, and a fourth added line gets 4.
                MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next
            ' Sorting ascending on that serial column keeps the grid in the numbering just
            ' written.
            MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

            ' Item master fields are copied by fixed positions that do not run in step: item cell
            ' 7 goes to line cell 59, 31 to 68, and 15 to 26, so both grids' column orders must
            ' stay as they are.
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

            ' Only when the item's cell 103 value is exactly "Enabled" does the line get a due
            ' date; otherwise cell 105 stays as the new row had it.
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                ' Val reads the leading number and gives 0 for text such as "", so a blank day
                ' count makes the due date the voucher date; "7.5" becomes 7.5 and rounds to 8 on
                ' conversion to Integer.
                Dim dueDays As Integer = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                ' The header's NextDueCmb is changed as well; with a voucher date of the 10th and
                ' 30 days, it and cell 105 become the 40th day counted from that month's start.
                MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(dueDays)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
            End If


            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value
            ' Cell 111 is set to "0" here and again further down.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"

            ' Cell 27 holds the VAT-mode tax figure and cells 37, 39, 41 and 43 the GST-mode ones,
            ' so each mode zeroes the other's columns; if the label is neither "VAT" nor "GST",
            ' none of these five cells is written.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else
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
                    ' Under GST, cell 27 is always zeroed and the four GST cells are chosen by the
                    ' pair of transaction type and business type below.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    End If
                    ' Intrastate B to C fills the same two cells as B to B and also cell 43 from
                    ' item cell 22.
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                    End If
                    ' Interstate B to B fills only cell 41 from item cell 21; any other pair, such
                    ' as interstate with B to C, leaves cells 37 to 43 unset.
                    If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    End If
                End If
            End If

            ' Cell 28 (quantity) and cell 31 (rate) come from the KOT row's cells 16 and 18
            ' through Val, so text that is not numeric becomes 0 instead of an error.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(KOT_ItemsDataGridView1.Rows(k).Cells(16).Value)
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(KOT_ItemsDataGridView1.Rows(k).Cells(18).Value)
            ' The discount percent in cell 32 is chosen by voucher type. Sales-side vouchers use
            ' the header's DiscPers, or the item's default in cell 27 when that is 0.
            ' Purchase-side vouchers use DiscPers or 0, and every other type gets 0.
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
            ' The discount amount is rate times percent over 100: rate 250 with 10 percent gives
            ' 25. Both operands are cell Objects converted at run time, so a text percent from the
            ' item grid is converted before multiplying.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value / 100
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value
            ' The stock location comes from the header combo, so every line goes to the location
            ' selected when this runs.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text

            'SERIAL NO AND SIZE....
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            ' Item cells 12, 13 and 14 fill line cells 51 to 53 above and cells 97, 99 and 101
            ' here, so those two sets always start equal.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"

            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
            ' Cell 121 starts at 0, while cells 120 and 122 take item cells 43 and 42.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value
            ' The line's last, average and landing cost columns, which the save requires, take the item's last cost.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            ' Focus moves to the grid and the current cell to the quantity column, so the grid is
            ' left on the line just added.
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            ' CalculateValues runs only after every cell above is written, so whatever it derives
            ' from the line sees the full set of values.
            MainTransaction2.CalculateValues()
            ' The item is now on the bill, so it is marked Completed (as 001's AddToSales did), and
            ' its OrderMainNo is kept for MakeTableVaccant.
            Using con As New System.Data.SqlClient.SqlConnection(Form1.DTConText.Text)
                ' A connection is opened and disposed for each row; the Using blocks close it even
                ' if the command throws.
                con.Open()
                ' The four key columns must all match; if no record matches, zero rows are updated
                ' and no error is raised.
                Using cmd As New System.Data.SqlClient.SqlCommand("UPDATE KOT_Items SET Status = @Status WHERE Branch = @Branch AND OrderNo = @OrderNo AND OrderMainNo = @OrderMainNo AND SN = @SN", con)
                    cmd.Parameters.AddWithValue("@Status", "Completed")
                    ' The key comes from KOT cells 1, 3, 4 and 0, so those columns must hold
                    ' Branch, OrderNo, OrderMainNo and SN in that order.
                    cmd.Parameters.AddWithValue("@Branch", KOT_ItemsDataGridView1.Rows(k).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@OrderNo", KOT_ItemsDataGridView1.Rows(k).Cells(3).Value)
                    cmd.Parameters.AddWithValue("@OrderMainNo", KOT_ItemsDataGridView1.Rows(k).Cells(4).Value)
                    cmd.Parameters.AddWithValue("@SN", KOT_ItemsDataGridView1.Rows(k).Cells(0).Value)
                    ' An exception here leaves the Async Sub rather than reaching the caller;
                    ' lines already added and records already marked stay as they are.
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' ordernotemp is overwritten on each pass, so after the loop it holds the last row's
            ' OrderMainNo; if rows carry different values, only that last one reaches
            ' MakeTableVaccant.
            ordernotemp = KOT_ItemsDataGridView1.Rows(k).Cells(4).Value.ToString
            ' The 200 ms wait frees the UI thread between rows, so five rows take at least one
            ' second and other events can run between them.
            Await System.Threading.Tasks.Task.Delay(200)
            ' k moves to the next KOT row only after its record is updated, matching the loop
            ' variable.
            k = k + 1
        Next
        ' The search box is cleared once all rows are copied, so the last item code is not left in
        ' the header.
        MainTransaction2.SearchText2.Text = ""
        ' With every billed item Completed, the table is freed when none of its items is still serving.
        If k > 0 Then MakeTableVaccant()

        ' Closing the form comes after MakeTableVaccant, so the table is freed before the form
        ' goes away.
        Me.Close()

    End Sub

End Class
End Namespace
