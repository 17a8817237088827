' Turns a filtered set of tax summary rows into on-screen totals for one tax head (I-GST or cess)
' and one voucher type, and opens a voucher from the grid on double-click. Each summary button
' runs the same sequence. It sets TaxSummaryTBLBindingSource.Filter by date range, branch and
' voucher name. It then switches grid columns 16–24 so only that head's pair is visible and walks
' every remaining grid row to sum columns 12, 13, 14 and the head's tax column. Finally it formats
' all eight total labels with the decimal pattern held on MdiMainFrm and writes a title line. The
' handlers share the grid, the filter and the total labels, and each click overwrites what the
' previous one left.
Partial Public Class GSTanalysisFrm

    ''' <summary>
    ''' Builds the I-GST summary for purchase return vouchers. It differs from the cess handlers
    ''' below in showing columns 20–21 and summing column 21 into igst2.
    ''' </summary>
    Private Sub igstprtnbtn_Click(sender As Object, e As EventArgs) Handles igstprtnbtn.Click
        ' When CheckBox6 is ticked, the voucher name comes from the matching combo box, so a
        ' custom voucher type can be chosen. Otherwise the fixed name "Purchase Return" is used.
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & PurchaseRtnCmb.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Purchase Return" & "'"
        End If
        ' The filter is applied before the loops below, so RowCount and Rows only see matching
        ' records. Moving the summing above the filter would total the previous view instead.
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False
        ' The sums are String variables, so each "+" converts the text back to a number, adds the
        ' cell value and stores the result as text again. For cells 100.5 and 200 the value goes
        ' "0", then "100.5", then "300.5".
        Dim sum As String = 0
        Dim sum1 As String = 0
        Dim sum2 As String = 0
        Dim sum3 As String = 0
        ' Each loop runs from row 0 to RowCount - 1. If the filter matches nothing, the loop body
        ' never runs and the total stays "0".
        For i As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum = sum + TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = sum
        For ir As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum1 = sum1 + TaxSummaryTBLDataGridView.Rows(ir).Cells(13).Value
        Next
        disccounttotal.Text = sum1
        For ip As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum2 = sum2 + TaxSummaryTBLDataGridView.Rows(ip).Cells(14).Value
        Next
        taxabletotal.Text = sum2
        For i2 As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum3 = sum3 + TaxSummaryTBLDataGridView.Rows(i2).Cells(21).Value
        Next
        ' The I-GST total is taken from column 21, one of the two columns made visible above.
        igst2.Text = sum3
        ' Heads that do not apply to this summary are set to 0, so they still pass through the
        ' formatting below and show as a formatted zero rather than stale values from an earlier
        ' click.
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        cess2.Text = 0
        Dim SetCurrency As String
        ' Wraps the decimal pattern kept on MdiMainFrm into a composite format item. A pattern of
        ' "N2" gives "{0:N2}".
        SetCurrency = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' CDbl reads the summed text back as a Double so the numeric pattern can apply. A label
        ' whose text is not numeric would make CDbl throw before anything else is formatted.
        grosstotal.Text = String.Format(SetCurrency, CDbl(grosstotal.Text))
        ' Strips group separators after formatting. With "N2", 1234.5 becomes "1,234.50" and then
        ' "1234.50". The same format-then-strip pair is repeated for every total label.
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(SetCurrency, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(SetCurrency, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(SetCurrency, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(SetCurrency, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(SetCurrency, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(SetCurrency, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(SetCurrency, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)
        ' The title line reports the tax head, the fixed voucher label, the two picker dates and
        ' the branch. It shows "Purchase Return" even when CheckBox6 selected a different voucher
        ' name.
        tittlenote.Text = "I - GST Summary    |    Voucher : Purchase Return    |    Date Between : " & DateTimePicker1.Text & (" To ") & DateTimePicker2.Text & ("    |    Branch : ") & BranchCmb.Text
        ' Hides the logo panel once a summary has been produced.
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the cess summary for sales vouchers. Columns 22 and 23 are the visible pair, and
    ''' column 23 feeds cess2.
    ''' </summary>
    Private Sub salescessbtn_Click(sender As Object, e As EventArgs) Handles salescessbtn.Click
        ' The ticked case uses SalesCmbo; the unticked case filters on the literal "Sales".
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & SalesCmbo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Sales" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        ' Only columns 22 and 23 stay visible among 16–24, which is the same visibility layout
        ' used by the other three cess handlers.
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim sum As String = 0
        Dim sum1 As String = 0
        Dim sum2 As String = 0
        Dim sum3 As String = 0
        For i As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum = sum + TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = sum

        For ir As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum1 = sum1 + TaxSummaryTBLDataGridView.Rows(ir).Cells(13).Value
        Next
        disccounttotal.Text = sum1

        For ip As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum2 = sum2 + TaxSummaryTBLDataGridView.Rows(ip).Cells(14).Value
        Next
        taxabletotal.Text = sum2

        ' The cess figure comes from column 23, not the I-GST column 21 used by the purchase
        ' return I-GST handler.
        For i2 As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum3 = sum3 + TaxSummaryTBLDataGridView.Rows(i2).Cells(23).Value
        Next
        ' The cess total is written before the other heads are zeroed. All eight labels are then
        ' formatted together, whichever head is active.
        cess2.Text = sum3
        ' totalgst2 is shown as zero in cess summaries rather than as a sum of the GST heads.
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        Dim SetCurrency As String
        ' The pattern is re-read from MdiMainFrm on every click, so a change there takes effect on
        ' the next summary without reopening this form.
        SetCurrency = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(SetCurrency, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(SetCurrency, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(SetCurrency, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(SetCurrency, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(SetCurrency, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(SetCurrency, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(SetCurrency, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(SetCurrency, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)
        tittlenote.Text = "Cess - Summary    |    Voucher : Sales    |    Date Between : " & DateTimePicker1.Text & (" To ") & DateTimePicker2.Text & ("    |    Branch : ") & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the cess summary for sales return vouchers. The steps match the sales cess handler;
    ''' only the voucher source and the title differ.
    ''' </summary>
    Private Sub srtncessbtn_Click(sender As Object, e As EventArgs) Handles srtncessbtn.Click
        If CheckBox6.Checked = True Then
            ' SalesRtnCombo supplies the voucher name when CheckBox6 is ticked; otherwise the
            ' literal "Sales Return" is used.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & SalesRtnCombo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Sales Return" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim sum As String = 0
        Dim sum1 As String = 0
        Dim sum2 As String = 0
        Dim sum3 As String = 0
        For i As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum = sum + TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = sum

        For ir As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum1 = sum1 + TaxSummaryTBLDataGridView.Rows(ir).Cells(13).Value
        Next
        disccounttotal.Text = sum1

        For ip As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum2 = sum2 + TaxSummaryTBLDataGridView.Rows(ip).Cells(14).Value
        Next
        taxabletotal.Text = sum2

        For i2 As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            ' Column 23 again holds the cess amount. Each row's value is added through the same
            ' text-to-number round trip described for the I-GST sums.
            sum3 = sum3 + TaxSummaryTBLDataGridView.Rows(i2).Cells(23).Value
        Next
        cess2.Text = sum3
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        Dim SetCurrency As String
        SetCurrency = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(SetCurrency, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(SetCurrency, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(SetCurrency, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(SetCurrency, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(SetCurrency, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(SetCurrency, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(SetCurrency, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(SetCurrency, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)
        tittlenote.Text = "Cess - Summary    |    Voucher : Sales Return    |    Date Between : " & DateTimePicker1.Text & (" To ") & DateTimePicker2.Text & ("    |    Branch : ") & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the cess summary for purchase vouchers, using PurchaseCombo or the literal "Purchase"
    ''' as the voucher name.
    ''' </summary>
    Private Sub purchasecessbtn_Click(sender As Object, e As EventArgs) Handles purchasecessbtn.Click
        If CheckBox6.Checked = True Then
            ' The filter string quotes each value in single quotes, so the date texts, the branch
            ' and the voucher name are compared as literals inside the filter expression.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & PurchaseCombo.Text & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Purchase" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim sum As String = 0
        Dim sum1 As String = 0
        Dim sum2 As String = 0
        Dim sum3 As String = 0
        For i As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum = sum + TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = sum

        For ir As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum1 = sum1 + TaxSummaryTBLDataGridView.Rows(ir).Cells(13).Value
        Next
        disccounttotal.Text = sum1

        For ip As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum2 = sum2 + TaxSummaryTBLDataGridView.Rows(ip).Cells(14).Value
        Next
        taxabletotal.Text = sum2

        For i2 As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            ' Sums column 23 over the filtered purchase rows into the cess total.
            sum3 = sum3 + TaxSummaryTBLDataGridView.Rows(i2).Cells(23).Value
        Next
        cess2.Text = sum3
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        Dim SetCurrency As String
        SetCurrency = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(SetCurrency, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(SetCurrency, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(SetCurrency, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(SetCurrency, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(SetCurrency, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(SetCurrency, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(SetCurrency, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(SetCurrency, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)
        tittlenote.Text = "Cess - Summary    |    Voucher : Purchase    |    Date Between : " & DateTimePicker1.Text & (" To ") & DateTimePicker2.Text & ("    |    Branch : ") & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the cess summary for purchase return vouchers. It shares the filter with the I-GST
    ''' purchase return handler but shows columns 22–23 and totals column 23 instead of 21.
    ''' </summary>
    Private Sub prtncessbtn_Click(sender As Object, e As EventArgs) Handles prtncessbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & PurchaseRtnCmb.Text & "'"
        Else
            ' Uses the same fixed "Purchase Return" name as the I-GST handler, so switching
            ' between the two buttons changes only which tax head is shown and summed.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text & "'and TSVoucherName ='" & "Purchase Return" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        Dim sum As String = 0
        Dim sum1 As String = 0
        Dim sum2 As String = 0
        Dim sum3 As String = 0
        For i As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum = sum + TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = sum

        For ir As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum1 = sum1 + TaxSummaryTBLDataGridView.Rows(ir).Cells(13).Value
        Next
        disccounttotal.Text = sum1

        For ip As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum2 = sum2 + TaxSummaryTBLDataGridView.Rows(ip).Cells(14).Value
        Next
        taxabletotal.Text = sum2

        For i2 As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1 Step +1
            sum3 = sum3 + TaxSummaryTBLDataGridView.Rows(i2).Cells(23).Value
        Next
        cess2.Text = sum3
        totalgst2.Text = 0
        sgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        Dim SetCurrency As String
        SetCurrency = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        grosstotal.Text = String.Format(SetCurrency, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        disccounttotal.Text = String.Format(SetCurrency, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(SetCurrency, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(SetCurrency, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(SetCurrency, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(SetCurrency, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(SetCurrency, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(SetCurrency, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)
        tittlenote.Text = "Cess - Summary    |    Voucher : Purchase Return    |    Date Between : " & DateTimePicker1.Text & (" To ") & DateTimePicker2.Text & ("    |    Branch : ") & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the current text of ShortKeyTxt in a message box.
    ''' </summary>
    Private Sub ExcelImportBtn_Click(sender As Object, e As EventArgs) Handles ExcelImportBtn.Click

        MsgBox(ShortKeyTxt.Text)
    End Sub

    Private Sub TaxSummaryTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TaxSummaryTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the double-clicked voucher in MainTransaction2, but only for rows belonging to the
    ''' branch shown on MdiMainFrm.
    ''' </summary>
    Private Sub TaxSummaryTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TaxSummaryTBLDataGridView.DoubleClick
        ' Column 25 holds the row's branch. Rows from any other branch fall through to the refusal
        ' message instead of opening.
        If TaxSummaryTBLDataGridView.CurrentRow.Cells(25).Value = MdiMainFrm.branchlbl.Text Then
            ' The transaction form is made an MDI child of MdiMainFrm and sized 75 pixels narrower
            ' and 125 pixels shorter than it. For example, a 1200 by 800 main window gives a 1125
            ' by 675 child.
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The heading and the voucher number are set only after Show, so they are written
            ' after the form has been displayed. Column 3 supplies the heading text and column 7
            ' the value placed in TempVcno.
            MainTransaction2.TittleHead.Text = TaxSummaryTBLDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.TempVcno.Text = TaxSummaryTBLDataGridView.CurrentRow.Cells(7).Value
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If

    End Sub
End Class
