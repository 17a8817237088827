' Builds a GST summary on this form from TaxSummaryTBL rows for one branch and date range.
' ViewReport_Click loads the table once for the picked dates, then changes the shared
' TaxSummaryTBLBindingSource filter four times (sales, sales return, purchase, purchase return).
' After each change it sums the tax columns of TaxSummaryTBLDataGridView, and at the end it nets
' the four groups into payable amounts. allsalesbtn2_Click does not refill the table; it reads
' whatever rows it currently holds, such as those from the last ViewReport_Click, and shows a
' column-by-column breakdown of sales only. In both handlers CheckBox6 decides whether voucher
' names come from combo boxes or fixed names, and its own handler toggles Panel16 to match.
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' The adapter's connection string is copied from a text control on Form1 on each click, so
        ' the query runs against whatever that field holds at that moment.
        Me.TaxSummaryTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The fill limits rows to the two pickers' values. The filters below repeat those date
        ' bounds and add branch and voucher name, so the table is loaded once and only the view
        ' changes between the four groups.
        Me.TaxSummaryTBLTableAdapter.FillByDateRng(Me.DordaFenDBDataSet.TaxSummaryTBL, DateTimePicker1.Value, DateTimePicker2.Value)

        ' With CheckBox6 checked the voucher name comes from SalesCmbo; otherwise only rows whose
        ' TSVoucherName is exactly Sales remain. The three later groups follow this pattern with
        ' their own combo and fixed name.
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & SalesCmbo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Sales" & "'"
        End If

        ' The loops read the grid rather than the table, so these totals rely on the grid showing
        ' the rows the filter above just selected. The running total is a String: each += combines
        ' the text and the cell value through VB's late-bound numeric addition and stores the sum
        ' back as text. Cells 17, 19, 21 and 23 feed the four sales labels.
        Dim sgstamt As String = 0
        Dim sgstrow As Integer
        For sgstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgstamt += TaxSummaryTBLDataGridView.Rows(sgstrow).Cells(17).Value
        Next
        sgstsales.Text = sgstamt

        Dim cgstamt As String = 0
        Dim cgstrow As Integer
        For cgstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgstamt += TaxSummaryTBLDataGridView.Rows(cgstrow).Cells(19).Value
        Next
        cgstsales.Text = cgstamt

        Dim igstamt As String = 0
        Dim igstrow As Integer
        For igstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igstamt += TaxSummaryTBLDataGridView.Rows(igstrow).Cells(21).Value
        Next
        igstsales.Text = igstamt

        Dim cessamt As String = 0
        Dim cessrow As Integer
        For cessrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cessamt += TaxSummaryTBLDataGridView.Rows(cessrow).Cells(23).Value
        Next
        cesssales.Text = cessamt
        ' The group total is added from the raw, unformatted texts. Val reads only leading numeric
        ' characters, so adding after formatting with thousands separators would cut each value at
        ' its first comma.
        totalgst.Text = Val(sgstsales.Text) + Val(cgstsales.Text) + Val(igstsales.Text) + Val(cesssales.Text)

        ' The format specifier is whatever the main form's decimal-places box holds. With N2, for
        ' example, 1234.5 becomes 1,234.50 and the Replace turns it into 1234.50. This keeps the
        ' Val calls in the payable step from reading the value as 1.
        Dim twodp = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        sgstsales.Text = String.Format(twodp, CType(sgstsales.Text, Double))
        sgstsales.Text = sgstsales.Text.Replace(",", String.Empty)
        cgstsales.Text = String.Format(twodp, CType(cgstsales.Text, Double))
        cgstsales.Text = cgstsales.Text.Replace(",", String.Empty)
        igstsales.Text = String.Format(twodp, CType(igstsales.Text, Double))
        igstsales.Text = igstsales.Text.Replace(",", String.Empty)
        cesssales.Text = String.Format(twodp, CType(cesssales.Text, Double))
        cesssales.Text = cesssales.Text.Replace(",", String.Empty)
        totalgst.Text = String.Format(twodp, CType(totalgst.Text, Double))
        totalgst.Text = totalgst.Text.Replace(",", String.Empty)
        ''in return

        If CheckBox6.Checked = True Then
            ' Same loaded table, new filter: the view now holds only sales-return rows, and the
            ' same four cell columns are summed into the return labels.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & SalesRtnCombo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Sales Return" & "'"
        End If

        Dim sgstamtrtn As String = 0
        Dim sgstrowrtn As Integer
        For sgstrowrtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgstamtrtn += TaxSummaryTBLDataGridView.Rows(sgstrowrtn).Cells(17).Value

        Next
        sgstsrtn.Text = sgstamtrtn

        Dim cgstamtrtn As String = 0
        Dim cgstrowrtn As Integer
        For cgstrowrtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgstamtrtn += TaxSummaryTBLDataGridView.Rows(cgstrowrtn).Cells(19).Value
        Next
        cgstrtn.Text = cgstamtrtn

        Dim igstamtrtn As String = 0
        Dim igstrowrtn As Integer
        For igstrowrtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igstamtrtn += TaxSummaryTBLDataGridView.Rows(igstrowrtn).Cells(21).Value
        Next
        igstrtn.Text = igstamtrtn

        Dim cessamtrtn As String = 0
        Dim cessrowrtn As Integer
        For cessrowrtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cessamtrtn += TaxSummaryTBLDataGridView.Rows(cessrowrtn).Cells(23).Value
        Next
        cessrtn.Text = cessamtrtn
        ' As with sales, the return total is built before formatting so that Val sees plain
        ' digits.
        totalsrtn.Text = Val(sgstsrtn.Text) + Val(cgstrtn.Text) + Val(igstrtn.Text) + Val(cessrtn.Text)

        Dim twodprtn = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        sgstsrtn.Text = String.Format(twodprtn, CType(sgstsrtn.Text, Double))
        sgstsrtn.Text = sgstsrtn.Text.Replace(",", String.Empty)
        cgstrtn.Text = String.Format(twodprtn, CType(cgstrtn.Text, Double))
        cgstrtn.Text = cgstrtn.Text.Replace(",", String.Empty)
        igstrtn.Text = String.Format(twodprtn, CType(igstrtn.Text, Double))
        igstrtn.Text = igstrtn.Text.Replace(",", String.Empty)
        cessrtn.Text = String.Format(twodprtn, CType(cessrtn.Text, Double))
        cessrtn.Text = cessrtn.Text.Replace(",", String.Empty)
        totalsrtn.Text = String.Format(twodprtn, CType(totalsrtn.Text, Double))
        totalsrtn.Text = totalsrtn.Text.Replace(",", String.Empty)

        'Purchase

        If CheckBox6.Checked = True Then
            ' The purchase group reuses the table again. Its voucher name comes from PurchaseCombo
            ' when CheckBox6 is checked, otherwise from the fixed name Purchase.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & PurchaseCombo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Purchase" & "'"
        End If

        Dim sgstamtprch As String = 0
        Dim sgstrowprch As Integer
        For sgstrowprch = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgstamtprch += TaxSummaryTBLDataGridView.Rows(sgstrowprch).Cells(17).Value

        Next
        sgstpurchase.Text = sgstamtprch

        Dim cgstamtprch As String = 0
        Dim cgstrowprch As Integer
        For cgstrowprch = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgstamtprch += TaxSummaryTBLDataGridView.Rows(cgstrowprch).Cells(19).Value
        Next
        cgstpurchase.Text = cgstamtprch

        Dim igstamtprch As String = 0
        Dim igstrowprch As Integer
        For igstrowprch = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igstamtprch += TaxSummaryTBLDataGridView.Rows(igstrowprch).Cells(21).Value
        Next
        igstpurchase.Text = igstamtprch

        Dim cessamtprch As String = 0
        Dim cessrowprch As Integer
        For cessrowprch = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cessamtprch += TaxSummaryTBLDataGridView.Rows(cessrowprch).Cells(23).Value
        Next
        cesspurchase.Text = cessamtprch
        ' The purchase total is also taken before the comma-stripping format step, for the same
        ' Val reason as the sales total.
        totalpurchase.Text = Val(sgstpurchase.Text) + Val(cgstpurchase.Text) + Val(igstpurchase.Text) + Val(cesspurchase.Text)
        Dim twodpprch = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        sgstpurchase.Text = String.Format(twodpprch, CType(sgstpurchase.Text, Double))
        sgstpurchase.Text = sgstpurchase.Text.Replace(",", String.Empty)
        cgstpurchase.Text = String.Format(twodpprch, CType(cgstpurchase.Text, Double))
        cgstpurchase.Text = cgstpurchase.Text.Replace(",", String.Empty)
        igstpurchase.Text = String.Format(twodpprch, CType(igstpurchase.Text, Double))
        igstpurchase.Text = igstpurchase.Text.Replace(",", String.Empty)
        cesspurchase.Text = String.Format(twodpprch, CType(cesspurchase.Text, Double))
        cesspurchase.Text = cesspurchase.Text.Replace(",", String.Empty)
        totalpurchase.Text = String.Format(twodpprch, CType(totalpurchase.Text, Double))
        totalpurchase.Text = totalpurchase.Text.Replace(",", String.Empty)

        'Purchase Return

        If CheckBox6.Checked = True Then
            ' The last filter selects purchase-return rows. It leaves the binding source filtered
            ' this way after the handler ends, so the grid stays on purchase returns.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & PurchaseRtnCmb.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Purchase Return" & "'"
        End If

        Dim sgstamtprtn As String = 0
        Dim sgstrowprtn As Integer
        For sgstrowprtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgstamtprtn += TaxSummaryTBLDataGridView.Rows(sgstrowprtn).Cells(17).Value
        Next
        sgstpurrtn.Text = sgstamtprtn

        Dim cgstamtprtn As String = 0
        Dim cgstrowprtn As Integer
        For cgstrowprtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgstamtprtn += TaxSummaryTBLDataGridView.Rows(cgstrowprtn).Cells(19).Value
        Next
        cgstprtn.Text = cgstamtprtn

        Dim igstamtprtn As String = 0
        Dim igstrowprtn As Integer
        For igstrowprtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igstamtprtn += TaxSummaryTBLDataGridView.Rows(igstrowprtn).Cells(21).Value
        Next
        igstprtn.Text = igstamtprtn

        Dim cessamtprtn As String = 0
        Dim cessrowprtn As Integer
        For cessrowprtn = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cessamtprtn += TaxSummaryTBLDataGridView.Rows(cessrowprtn).Cells(23).Value
        Next
        cessptrn.Text = cessamtprtn
        ' The purchase-return total adds the four unformatted head labels, matching the other
        ' three groups.
        totalprtn.Text = Val(sgstpurrtn.Text) + Val(cgstprtn.Text) + Val(igstprtn.Text) + Val(cessptrn.Text)

        Dim twodrtn = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        sgstpurrtn.Text = String.Format(twodrtn, CType(sgstpurrtn.Text, Double))
        sgstpurrtn.Text = sgstpurrtn.Text.Replace(",", String.Empty)
        cgstprtn.Text = String.Format(twodrtn, CType(cgstprtn.Text, Double))
        cgstprtn.Text = cgstprtn.Text.Replace(",", String.Empty)
        igstprtn.Text = String.Format(twodrtn, CType(igstprtn.Text, Double))
        igstprtn.Text = igstprtn.Text.Replace(",", String.Empty)
        cessptrn.Text = String.Format(twodrtn, CType(cessptrn.Text, Double))
        cessptrn.Text = cessptrn.Text.Replace(",", String.Empty)
        totalprtn.Text = String.Format(twodrtn, CType(totalprtn.Text, Double))
        totalprtn.Text = totalprtn.Text.Replace(",", String.Empty)

        ' Each payable figure is (sales minus sales returns) minus (purchases minus purchase
        ' returns), read back from the already formatted labels. For example, CGST sales 500,
        ' returns 50, purchases 300 and purchase returns 20 give 450 - 280 = 170. A negative
        ' result means the purchase side's tax is larger for that head.
        cgstpay.Text = Val(cgstsales.Text) - Val(cgstrtn.Text) - (Val(cgstpurchase.Text) - Val(cgstprtn.Text))
        igstpay.Text = Val(igstsales.Text) - Val(igstrtn.Text) - (Val(igstpurchase.Text) - Val(igstprtn.Text))
        cesspay.Text = Val(cesssales.Text) - Val(cessrtn.Text) - (Val(cesspurchase.Text) - Val(cessptrn.Text))
        ' totalpay nets the four group totals instead of adding the per-head results above.
        totalpay.Text = Val(totalgst.Text) - Val(totalsrtn.Text) - (Val(totalpurchase.Text) - Val(totalprtn.Text))
        sgstpayable.Text = Val(sgstsales.Text) - Val(sgstsrtn.Text) - (Val(sgstpurchase.Text) - Val(sgstpurrtn.Text))

        ' The payables get the same specifier and comma stripping as every other figure on the
        ' form.
        Dim tledggr = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        cgstpay.Text = String.Format(tledggr, CType(cgstpay.Text, Double))
        cgstpay.Text = cgstpay.Text.Replace(",", String.Empty)
        igstpay.Text = String.Format(tledggr, CType(igstpay.Text, Double))
        igstpay.Text = igstpay.Text.Replace(",", String.Empty)
        cesspay.Text = String.Format(tledggr, CType(cesspay.Text, Double))
        cesspay.Text = cesspay.Text.Replace(",", String.Empty)
        totalpay.Text = String.Format(tledggr, CType(totalpay.Text, Double))
        totalpay.Text = totalpay.Text.Replace(",", String.Empty)
        sgstpayable.Text = String.Format(tledggr, CType(sgstpayable.Text, Double))
        sgstpayable.Text = sgstpayable.Text.Replace(",", String.Empty)


        ' Panel1 is made visible only after every label in all four groups and the payables has
        ' been filled.
        Panel1.Visible = True

    End Sub

    ''' <summary>
    ''' Panel16 is visible exactly while CheckBox6 is checked. The same flag makes the report
    ''' filters take voucher names from the combo boxes instead of fixed names.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            Panel16.Visible = True
        Else
            Panel16.Visible = False
        End If
    End Sub

    Private Sub allsalesbtn2_Click(sender As Object, e As EventArgs) Handles allsalesbtn2.Click
        ' Only the sales filter is applied here, without a new fill, so the figures cover
        ' whichever rows the table already holds. The voucher choice follows CheckBox6 as in
        ' ViewReport_Click.
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & SalesCmbo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Sales" & "'"
        End If

        ' Columns 16 through 24 are shown; they include cells 17, 19, 21, 23 and 24, which are
        ' summed below.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = True

        ' These accumulators reuse the names from ViewReport_Click, but here sgstamt, cgstamt,
        ' igstamt and cessamt hold cells 12, 13, 14 and 24. They fill the gross, discount, taxable
        ' and total GST labels.
        Dim sgstamt As String = 0
        Dim sgstrow As Integer
        For sgstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgstamt += TaxSummaryTBLDataGridView.Rows(sgstrow).Cells(12).Value
        Next
        grosstotal.Text = sgstamt

        Dim cgstamt As String = 0
        Dim cgstrow As Integer
        For cgstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgstamt += TaxSummaryTBLDataGridView.Rows(cgstrow).Cells(13).Value
        Next
        disccounttotal.Text = cgstamt

        Dim igstamt As String = 0
        Dim igstrow As Integer
        For igstrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igstamt += TaxSummaryTBLDataGridView.Rows(igstrow).Cells(14).Value
        Next
        taxabletotal.Text = igstamt

        Dim cessamt As String = 0
        Dim cessrow As Integer
        For cessrow = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cessamt += TaxSummaryTBLDataGridView.Rows(cessrow).Cells(24).Value
        Next
        ' totalgst2 comes straight from cell 24, whereas totalgst in ViewReport_Click adds the
        ' four tax heads.
        totalgst2.Text = cessamt

        ' Cells 17, 19, 21 and 23 are the same heads ViewReport_Click sums, limited here to the
        ' sales filter set above.
        Dim sgst2amt As String = 0
        Dim sgstrow2 As Integer
        For sgstrow2 = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sgst2amt += TaxSummaryTBLDataGridView.Rows(sgstrow2).Cells(17).Value
        Next
        sgst2.Text = sgst2amt

        Dim cgst2amt As String = 0
        Dim cgstrow2 As Integer
        For cgstrow2 = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cgst2amt += TaxSummaryTBLDataGridView.Rows(cgstrow2).Cells(19).Value
        Next
        cgst2.Text = cgst2amt

        Dim igst2amt As String = 0
        Dim igstrow2 As Integer
        For igstrow2 = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            igst2amt += TaxSummaryTBLDataGridView.Rows(igstrow2).Cells(21).Value
        Next
        igst2.Text = igst2amt

        Dim cess2amt As String = 0
        Dim cessrow2 As Integer
        For cessrow2 = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cess2amt += TaxSummaryTBLDataGridView.Rows(cessrow2).Cells(23).Value
        Next
        cess2.Text = cess2amt

        ' Every breakdown label is formatted with the main form's specifier and stripped of
        ' commas, as in ViewReport_Click.
        Dim twodp2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        grosstotal.Text = String.Format(twodp2, CType(grosstotal.Text, Double))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(twodp2, CType(disccounttotal.Text, Double))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(twodp2, CType(taxabletotal.Text, Double))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(twodp2, CType(totalgst2.Text, Double))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(twodp2, CType(sgst2.Text, Double))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(twodp2, CType(cgst2.Text, Double))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(twodp2, CType(igst2.Text, Double))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(twodp2, CType(cess2.Text, Double))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The heading names the fixed voucher Sales and shows the dates as the pickers display
        ' them, along with the branch text.
        tittlenote.Text = "Total GST Summary    |    Voucher : Sales    |    Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & "    |    Branch : " & BranchCmb.Text

        ' logopnl is hidden once the breakdown labels and heading are set.
        logopnl.Visible = False
    End Sub

End Class
