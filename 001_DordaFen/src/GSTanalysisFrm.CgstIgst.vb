' Builds GST summary views of the tax-summary table for one branch, one date range and one voucher
' type, with one click handler per tax kind and voucher. Each handler follows the same path: it
' sets a filter string on TaxSummaryTBLBindingSource, then sets the visibility of grid columns 16
' to 24 so that only its tax kind's pair of columns shows. It then walks every grid row to total
' gross (cell 12), discount (13), taxable (14) and its own tax column (19 for CGST, 21 for IGST).
' The totals go into shared labels, are reformatted with the number format held on MdiMainFrm, and
' a title line is written. All handlers write the same filter, columns 16 to 24 and total labels,
' so each click fully replaces what the previous one left.
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

#Region "CGST BUTTON  "
    ''' <summary>
    ''' Shows the CGST summary for purchase vouchers: filter first, then columns, then totals, then
    ''' formatting, because each later step reads what the earlier one produced.
    ''' </summary>
    Private Sub cgstpurchasebtn_Click(sender As Object, e As EventArgs) Handles cgstpurchasebtn.Click

        ' When CheckBox6 is ticked the voucher name is taken from PurchaseCombo, so a specific
        ' purchase voucher type can be matched; otherwise only rows whose voucher name is exactly
        ' Purchase pass the filter.
        If CheckBox6.Checked = True Then
            ' Doubling every single quote keeps typed text inside its quoted literal in the filter
            ' expression, e.g. a branch typed A'B becomes 'A''B'; without it the quote would close
            ' the literal early and the expression would not parse. Dates are compared using the
            ' pickers' display text, not DateTime values.
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") & "'")
        Else
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + "Purchase" & "'")
        End If

        '*****************REMOVE COLUMN SGST **************************'
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        ' Columns are addressed only by index, so the grid's column order must stay fixed; moving
        ' or inserting a column shifts every index used here and in the summing loops below.
        TaxSummaryTBLDataGridView.Columns(17).Visible = False

        '*******************SHOWING CGST COLUMN NAME IN DATAGRIDVIEW *************************'
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True

        '*****************REMOVE IGST COLUMN **************************'
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        ' Each total starts from 0 before its loop, so when the filter leaves no rows the loops
        ' never run and every label ends up showing zero in the chosen format.
        Dim total As String = 0
        Dim total2 As String
        Dim total3 As String
        Dim total4 As String
        Dim total5 As String
        ' The grid rows are read after the filter has been set, so the sums cover whatever rows
        ' the grid holds at that moment; cell 12 feeds the gross total.
        For i As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total += Me.TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = total
        total2 = 0
        ' Second pass over the same rows for cell 13, shown in disccounttotal.
        For j As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total2 += Me.TaxSummaryTBLDataGridView.Rows(j).Cells(13).Value
        Next
        disccounttotal.Text = total2
        total3 = 0
        ' Third pass for cell 14, shown in taxabletotal.
        For k As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total3 += Me.TaxSummaryTBLDataGridView.Rows(k).Cells(14).Value
        Next
        taxabletotal.Text = total3
        total4 = 0
        For l As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            ' Cell 19 is the second of the two CGST columns made visible above, so cgst2 receives
            ' their sum.
            total4 += Me.TaxSummaryTBLDataGridView.Rows(l).Cells(19).Value
        Next
        cgst2.Text = total4
        ' Only cgst2 carries a computed figure in this view; the other tax labels are forced to 0
        ' so values left by an earlier IGST view don't remain on screen.
        totalgst2.Text = 0
        sgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        ' Builds a composite format string from the decimal-places setting on the main form, e.g.
        ' if that text box holds N2 the pattern becomes {0:N2} and 1234.5 formats as 1,234.50.
        total5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' CDbl parses the label text written by the summing step, so this block must run after
        ' those assignments.
        grosstotal.Text = String.Format(total5, CDbl(grosstotal.Text))
        ' Stripping commas removes the group separators the format inserts, turning 1,234.50 into
        ' 1234.50 so the label holds a plain number again.
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(total5, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(total5, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        ' totalgst2 was set to 0 above, so with N2 this shows 0.00.
        totalgst2.Text = String.Format(total5, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(total5, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(total5, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(total5, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(total5, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' Banner joins the tax kind, voucher name, both picker texts and the branch, separated by
        ' spaced pipes.
        tittlenote.Text = ("C - GST Summary" & "    " & "|" & "    " & "Voucher : " & "Purchase" & "    " & "|" & "    " & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    " & "|" & "    " & "Branch : " & BranchCmb.Text)

        ' Hides the logo panel once a summary has been produced.
        logopnl.Visible = False


    End Sub

    ''' <summary>
    ''' Same steps as the CGST purchase handler, but for purchase returns: the combo read under
    ''' CheckBox6 is PurchaseRtnCmb and the fixed voucher name is Purchase Return.
    ''' </summary>
    Private Sub cgstpurrtnbtn_Click(sender As Object, e As EventArgs) Handles cgstpurrtnbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") & "'")

        Else
            ' Apostrophes in the branch are still doubled, as in the ticked branch, so both
            ' filters parse for the same input.
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + "Purchase Return" & "'")

        End If
        '*****************REMOVE COLUMN SGST **************************'
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False

        '*******************SHOWING CGST COLUMN NAME IN DATAGRIDVIEW *************************'
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True

        '*****************REMOVE IGST COLUMN **************************'
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        ' Totals start at 0 so an empty filtered view yields zeros rather than leftover figures.
        Dim total As String = 0
        Dim total2 As String
        Dim total3 As String
        Dim total4 As String
        Dim total5 As String
        For i As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total += Me.TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = total
        total2 = 0
        For j As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total2 += Me.TaxSummaryTBLDataGridView.Rows(j).Cells(13).Value
        Next
        disccounttotal.Text = total2
        total3 = 0
        For k As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total3 += Me.TaxSummaryTBLDataGridView.Rows(k).Cells(14).Value
        Next
        taxabletotal.Text = total3
        total4 = 0
        For l As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            ' Cell 19, the CGST column, is summed into cgst2 exactly as for purchases.
            total4 += Me.TaxSummaryTBLDataGridView.Rows(l).Cells(19).Value
        Next
        cgst2.Text = total4
        ' SGST, IGST, cess and total GST labels are zeroed because this view computes only the
        ' CGST figure.
        totalgst2.Text = 0
        sgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        ' Same format string as the other handlers, so all views round to the same number of
        ' places.
        total5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(total5, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(total5, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(total5, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(total5, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(total5, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(total5, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(total5, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(total5, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The banner names the voucher Purchase Return with the C - GST label.
        tittlenote.Text = ("C - GST Summary" & "    " & "|" & "    " & "Voucher : " & "Purchase Return" & "    " & "|" & "    " & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    " & "|" & "    " & "Branch : " & BranchCmb.Text)

        ' Logo panel hidden as in the other handlers.
        logopnl.Visible = False
    End Sub
#End Region

#Region "IGST BUTTON"
    ''' <summary>
    ''' IGST summary for sales vouchers; under CheckBox6 the voucher name comes from SalesCmbo,
    ''' otherwise the fixed name Sales is matched.
    ''' </summary>
    Private Sub igstsalesbtn_Click(sender As Object, e As EventArgs) Handles igstsalesbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + SalesCmbo.Text.Replace("'", "''") & "'")
        Else
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + "Sales" & "'")
        End If

        '*****************REMOVE COLUMN SGST AND CGST **************************'
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        ' All four SGST and CGST columns (16 to 19) are hidden here, unlike the CGST handlers,
        ' which leave 18 and 19 visible.
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False

        '*******************SHOWING IGST COLUMN NAME IN DATAGRIDVIEW *************************'
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        ' Columns 20 and 21 form the IGST pair; 22 to 24 stay hidden in every view.
        TaxSummaryTBLDataGridView.Columns(21).Visible = True

        '*****************REMOVE OTHER COLUMNS **************************'
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim total As String = 0
        Dim total2 As String
        Dim total3 As String
        Dim total4 As String
        Dim total5 As String

        ' The gross, discount and taxable passes are the same as in the CGST handlers, so those
        ' three labels match between views for the same filter.
        For i As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total += Me.TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = total
        total2 = 0
        For j As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total2 += Me.TaxSummaryTBLDataGridView.Rows(j).Cells(13).Value
        Next
        disccounttotal.Text = total2
        total3 = 0
        For k As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total3 += Me.TaxSummaryTBLDataGridView.Rows(k).Cells(14).Value
        Next
        taxabletotal.Text = total3
        total4 = 0
        For l As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            ' Cell 21, the second IGST column, is summed here instead of cell 19.
            total4 += Me.TaxSummaryTBLDataGridView.Rows(l).Cells(21).Value
        Next
        igst2.Text = total4
        ' cgst2 is zeroed and igst2 keeps the total, the mirror image of the CGST handlers.
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        cess2.Text = 0

        ' Formatting and comma stripping follow the same pattern, e.g. with N2 an IGST total of
        ' 18000 shows as 18000.00.
        total5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(total5, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(total5, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(total5, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(total5, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(total5, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(total5, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(total5, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(total5, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The banner uses the I - GST label with voucher Sales.
        tittlenote.Text = ("I - GST Summary" & "    " & "|" & "    " & "Voucher : " & "Sales" & "    " & "|" & "    " & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    " & "|" & "    " & "Branch : " & BranchCmb.Text)

        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' IGST summary for sales returns; the combo read under CheckBox6 is SalesRtnCombo and the
    ''' fixed name is Sales Return.
    ''' </summary>
    Private Sub igstsrtnbtn_Click(sender As Object, e As EventArgs) Handles igstsrtnbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") & "'")
        Else
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + "Sales Return" & "'")
        End If

        '*****************REMOVE COLUMN SGST AND CGST **************************'
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        ' Same column layout as the IGST sales view: pairs 16-17 and 18-19 hidden, 20-21 shown.
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False

        '*******************SHOWING IGST COLUMN NAME IN DATAGRIDVIEW *************************'
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True

        '*****************REMOVE OTHER COLUMNS **************************'
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim total As String = 0
        Dim total2 As String
        Dim total3 As String
        Dim total4 As String
        Dim total5 As String

        ' The rows read here are those left by the Sales Return filter set just above.
        For i As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total += Me.TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = total
        total2 = 0
        For j As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total2 += Me.TaxSummaryTBLDataGridView.Rows(j).Cells(13).Value
        Next
        disccounttotal.Text = total2
        total3 = 0
        For k As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total3 += Me.TaxSummaryTBLDataGridView.Rows(k).Cells(14).Value
        Next
        taxabletotal.Text = total3
        total4 = 0
        For l As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            ' Cell 21 again supplies the IGST total.
            total4 += Me.TaxSummaryTBLDataGridView.Rows(l).Cells(21).Value
        Next
        igst2.Text = total4
        ' Non-IGST tax labels are reset to 0 for this view.
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        cess2.Text = 0

        total5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(total5, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(total5, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(total5, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(total5, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(total5, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(total5, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(total5, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(total5, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The banner names the voucher Sales Return.
        tittlenote.Text = ("I - GST Summary" & "    " & "|" & "    " & "Voucher : " & "Sales Return" & "    " & "|" & "    " & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    " & "|" & "    " & "Branch : " & BranchCmb.Text)

        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' IGST summary for purchases: voucher selection matches the CGST purchase handler
    ''' (PurchaseCombo or the fixed name Purchase), but the column layout and summed cell are those
    ''' of the IGST views.
    ''' </summary>
    Private Sub igstpurbtn_Click(sender As Object, e As EventArgs) Handles igstpurbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") & "'")
        Else
            TaxSummaryTBLBindingSource.Filter = ("TSDate >= '" + DateTimePicker1.Text & "'and TSDate <='" + DateTimePicker2.Text & "'and TSBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" + "Purchase" & "'")
        End If

        '*****************REMOVE COLUMN SGST AND CGST **************************'
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        ' Hiding all of 16 to 19 keeps CGST columns shown by an earlier CGST purchase click from
        ' staying visible.
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False

        '*******************SHOWING IGST COLUMN NAME IN DATAGRIDVIEW *************************'
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True

        '*****************REMOVE OTHER COLUMNS **************************'
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim total As String = 0
        Dim total2 As String
        Dim total3 As String
        Dim total4 As String
        Dim total5 As String

        ' The same rows are walked once per total; each pass reads the grid afresh rather than a
        ' stored copy.
        For i As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total += Me.TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = total
        total2 = 0
        For j As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total2 += Me.TaxSummaryTBLDataGridView.Rows(j).Cells(13).Value
        Next
        disccounttotal.Text = total2
        total3 = 0
        For k As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            total3 += Me.TaxSummaryTBLDataGridView.Rows(k).Cells(14).Value
        Next
        taxabletotal.Text = total3
        total4 = 0
        For l As Integer = 0 To Me.TaxSummaryTBLDataGridView.RowCount - 1
            ' Cell 21 supplies igst2, so this view's purchase rows show their IGST sum while CGST
            ' stays at zero.
            total4 += Me.TaxSummaryTBLDataGridView.Rows(l).Cells(21).Value
        Next
        igst2.Text = total4
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        cess2.Text = 0

        ' Reads the decimal-places setting again on every click, so a change on the main form
        ' takes effect on the next summary.
        total5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(total5, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(total5, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(total5, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(total5, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(total5, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(total5, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(total5, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(total5, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The banner uses the I - GST label with voucher Purchase.
        tittlenote.Text = ("I - GST Summary" & "    " & "|" & "    " & "Voucher : " & "Purchase" & "    " & "|" & "    " & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    " & "|" & "    " & "Branch : " & BranchCmb.Text)

        logopnl.Visible = False
    End Sub
#End Region


End Class
