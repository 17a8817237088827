' Five button handlers each build a one-tax GST summary for one voucher type from the grid bound
' to TaxSummaryTBLBindingSource. Each handler first narrows the binding source with a filter on
' date range, branch and voucher name. It then shows only two of the columns 16 to 24 (16 and 17
' for the S-GST buttons, 18 and 19 for the C-GST buttons) and sums the rows the filter leaves into
' the shared total boxes. Finally it reformats those boxes with the decimal pattern read from
' MdiMainFrm and writes a heading to tittlenote. The filter has to be set before the sums because
' the loops read whatever grid rows it leaves visible. Every run overwrites all eight total boxes,
' so nothing from a previous button's summary remains.
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the S-GST summary for sales returns; when CheckBox6 is checked the voucher name comes
    ''' from SalesRtnCombo, otherwise it is the fixed text "Sales Return".
    ''' </summary>
    Private Sub sgstsrtnbtn2_Click(sender As Object, e As EventArgs) Handles sgstsrtnbtn2.Click
        If CheckBox6.Checked Then
            ' The filter is a row-filter expression built by concatenation with each value inside
            ' single quotes; the closing quote ends each literal, so the following "and" still
            ' parses without a leading space.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesRtnCombo.Text + "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + "Sales Return" + "'"

        End If

        ' Of columns 16 to 24, only the S-GST pair 16 and 17 stays visible; the C-GST handlers
        ' show 18 and 19 instead.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False


        'GROSS TOTAL ROW 
        Dim total As String = 0
        ' total is a String that starts as "0". Under late binding, adding a numeric cell Value
        ' converts the string to Double and adds, so the text holds a running numeric sum; cells
        ' of 100 and 250.5 take it from "0" to "100" to "350.5".
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total += TaxSummaryTBLDataGridView.Rows(r).Cells(12).Value
        Next
        ' The raw sum goes into the box first, because the formatting step below reads it back
        ' with CDbl.
        grosstotal.Text = total

        'TOTALDISCOUNT
        Dim total2 As String = 0
        ' The same accumulation over column 13 gives the discount total.
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total2 += TaxSummaryTBLDataGridView.Rows(r).Cells(13).Value
        Next
        disccounttotal.Text = total2

        'TOTALTAXABLE
        Dim total3 As String = 0
        ' Column 14 is summed for the taxable total.
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total3 += TaxSummaryTBLDataGridView.Rows(r).Cells(14).Value
        Next
        taxabletotal.Text = total3

        'TOTALSGST
        Dim total67 As String = 0
        ' Column 17 is the one summed as S-GST here; the C-GST handlers read column 19.
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total67 += TaxSummaryTBLDataGridView.Rows(r).Cells(17).Value
        Next
        sgst2.Text = total67
        ' The boxes for the taxes this summary does not compute are set to 0. This clears values
        ' left by an earlier button and also gives the CDbl calls below a number they can parse.
        totalgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        'top total decimal 
        Dim deci As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' deci wraps the text of MdiMainFrm.ComDesimalPlsTextBox in a composite format item, so
        ' that text acts as a .NET numeric format string. Each box is parsed with CDbl and
        ' rewritten; if the text held N2, 1234.5 would become "1,234.50".
        grosstotal.Text = String.Format(deci, CDbl(grosstotal.Text))
        ' Removing commas strips any group separators the pattern added, so "1,234.50" becomes
        ' "1234.50".
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        Me.disccounttotal.Text = String.Format(deci, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(deci, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        ' totalgst2 always formats the 0 set above, so under N2 it shows 0.00.
        totalgst2.Text = String.Format(deci, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(deci, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(deci, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(deci, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(deci, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)


        ' The heading uses fixed voucher text and repeats the picker and branch texts that went
        ' into the filter.
        tittlenote.Text = "S - GST Summary    |    Voucher : Sales Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text
        ' logopnl is hidden once a summary has been produced.
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Purchase S-GST summary; the steps match the sales-return handler above, but the voucher name
    ''' is PurchaseCombo's text when CheckBox6 is checked and "Purchase" otherwise.
    ''' </summary>
    Private Sub sgstpurbtn_Click(sender As Object, e As EventArgs) Handles sgstpurbtn.Click
        If CheckBox6.Checked Then
            ' With CheckBox6 checked, whatever text PurchaseCombo shows becomes the TSVoucherName
            ' value to match.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + PurchaseCombo.Text + "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + "Purchase" + "'"

        End If

        ' The column layout is the same S-GST layout, keeping 16 and 17 visible.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False


        'GROSS TOTAL ROW 
        Dim total As String = 0
        ' These loops see only the rows the purchase filter kept, so the totals cover just that
        ' branch and date range.
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total += TaxSummaryTBLDataGridView.Rows(r).Cells(12).Value
        Next
        grosstotal.Text = total

        'TOTALDISCOUNT
        Dim total2 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total2 += TaxSummaryTBLDataGridView.Rows(r).Cells(13).Value
        Next
        disccounttotal.Text = total2

        'TOTALTAXABLE
        Dim total3 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total3 += TaxSummaryTBLDataGridView.Rows(r).Cells(14).Value
        Next
        taxabletotal.Text = total3

        'TOTALSGST
        Dim total67 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' The S-GST amount is again taken from column 17.
            total67 += TaxSummaryTBLDataGridView.Rows(r).Cells(17).Value
        Next
        sgst2.Text = total67
        totalgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        'top total decimal 
        Dim deci As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' Each box is parsed and formatted in turn, so every total box ends in the same decimal
        ' pattern.
        grosstotal.Text = String.Format(deci, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        Me.disccounttotal.Text = String.Format(deci, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(deci, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(deci, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(deci, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(deci, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(deci, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(deci, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)


        ' The heading names Purchase as fixed text.
        tittlenote.Text = "S - GST Summary    |    Voucher : Purchase    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Purchase-return S-GST summary; the voucher name is PurchaseRtnCmb's text when CheckBox6 is
    ''' checked and "Purchase Return" otherwise.
    ''' </summary>
    Private Sub sgstprtnbtn_Click(sender As Object, e As EventArgs) Handles sgstprtnbtn.Click
        If CheckBox6.Checked Then
            ' The branch and voucher values are placed between quotes unchanged, so the filter
            ' matches them exactly as typed or selected.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + PurchaseRtnCmb.Text + "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + "Purchase Return" + "'"

        End If

        ' The column toggling matches the other S-GST handlers.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False


        'GROSS TOTAL ROW 
        Dim total As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total += TaxSummaryTBLDataGridView.Rows(r).Cells(12).Value
        Next
        grosstotal.Text = total

        'TOTALDISCOUNT
        Dim total2 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total2 += TaxSummaryTBLDataGridView.Rows(r).Cells(13).Value
        Next
        disccounttotal.Text = total2

        'TOTALTAXABLE
        Dim total3 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total3 += TaxSummaryTBLDataGridView.Rows(r).Cells(14).Value
        Next
        taxabletotal.Text = total3

        'TOTALSGST
        Dim total67 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' Summing column 17 for a filter that leaves no rows never enters the loop, so sgst2
            ' gets "0".
            total67 += TaxSummaryTBLDataGridView.Rows(r).Cells(17).Value
        Next
        sgst2.Text = total67
        ' The other four boxes are reset, because an earlier C-GST run may have filled cgst2.
        totalgst2.Text = 0
        cgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        'top total decimal 
        Dim deci As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' Because the boxes were all filled just above, CDbl always has numeric text to read here.
        grosstotal.Text = String.Format(deci, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        Me.disccounttotal.Text = String.Format(deci, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(deci, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(deci, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(deci, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(deci, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(deci, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(deci, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)


        ' Only the voucher label in this heading differs from the other S-GST handlers.
        tittlenote.Text = "S - GST Summary    |    Voucher : Purchase Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' C-GST summary for sales; the voucher name is SalesCmbo's text when CheckBox6 is checked and
    ''' "Sales" otherwise. The rest mirrors the S-GST handlers with columns 18 and 19.
    ''' </summary>
    Private Sub cgstsalesbtn_Click(sender As Object, e As EventArgs) Handles cgstsalesbtn.Click
        If CheckBox6.Checked Then
            ' The filter replaces any filter an earlier button set, so totals never combine two
            ' voucher types.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesCmbo.Text + "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + "Sales" + "'"

        End If

        ' Columns 16 and 17 are hidden and 18 and 19 shown, reversing the S-GST layout.
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        'GROSS TOTAL ROW 
        Dim total As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total += TaxSummaryTBLDataGridView.Rows(r).Cells(12).Value
        Next
        grosstotal.Text = total

        'TOTALDISCOUNT
        Dim total2 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total2 += TaxSummaryTBLDataGridView.Rows(r).Cells(13).Value
        Next
        disccounttotal.Text = total2

        'TOTALTAXABLE
        Dim total3 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total3 += TaxSummaryTBLDataGridView.Rows(r).Cells(14).Value
        Next
        taxabletotal.Text = total3


        'TOTALCGST
        Dim total67 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' Column 19 is summed as the C-GST amount into cgst2.
            total67 += TaxSummaryTBLDataGridView.Rows(r).Cells(19).Value
        Next
        cgst2.Text = total67
        totalgst2.Text = 0
        ' sgst2 is zeroed here, since an S-GST run may have left a value in it.
        sgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        'top total decimal 
        Dim deci As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' Formatting runs over all eight boxes whichever tax was computed, so the zeroed ones
        ' display in the same pattern.
        grosstotal.Text = String.Format(deci, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        Me.disccounttotal.Text = String.Format(deci, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(deci, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(deci, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(deci, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(deci, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(deci, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(deci, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The heading prefix changes to C - GST to match the columns shown.
        tittlenote.Text = "C - GST Summary    |    Voucher : Sales    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' C-GST summary for sales returns; it uses the same filter as the S-GST sales-return handler
    ''' and differs only in the columns shown and the column summed.
    ''' </summary>
    Private Sub cgstsrtnbtn_Click(sender As Object, e As EventArgs) Handles cgstsrtnbtn.Click
        If CheckBox6.Checked Then
            ' SalesRtnCombo supplies the voucher name when CheckBox6 is checked, as in the S-GST
            ' sales-return handler.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesRtnCombo.Text + "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + "Sales Return" + "'"

        End If

        ' This is the C-GST layout, showing only 18 and 19 among columns 16 to 24.
        TaxSummaryTBLDataGridView.Columns(16).Visible = False
        TaxSummaryTBLDataGridView.Columns(17).Visible = False
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False

        'GROSS TOTAL ROW 
        Dim total As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total += TaxSummaryTBLDataGridView.Rows(r).Cells(12).Value
        Next
        grosstotal.Text = total

        'TOTALDISCOUNT
        Dim total2 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total2 += TaxSummaryTBLDataGridView.Rows(r).Cells(13).Value
        Next
        disccounttotal.Text = total2

        'TOTALTAXABLE
        Dim total3 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            total3 += TaxSummaryTBLDataGridView.Rows(r).Cells(14).Value
        Next
        taxabletotal.Text = total3

        'TOTALCGST
        Dim total67 As String = 0
        For r As Integer = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' Each row's column 19 value is added to the running text sum, as in the other loops.
            total67 += TaxSummaryTBLDataGridView.Rows(r).Cells(19).Value
        Next
        cgst2.Text = total67
        ' Every box except cgst2 gets 0 here before formatting.
        totalgst2.Text = 0
        sgst2.Text = 0
        igst2.Text = 0
        cess2.Text = 0

        'top total decimal 
        Dim deci As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' The pattern text is read again on every click, so a change in MdiMainFrm applies to the
        ' next summary.
        grosstotal.Text = String.Format(deci, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)
        Me.disccounttotal.Text = String.Format(deci, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)
        taxabletotal.Text = String.Format(deci, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)
        totalgst2.Text = String.Format(deci, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)
        sgst2.Text = String.Format(deci, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)
        cgst2.Text = String.Format(deci, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)
        igst2.Text = String.Format(deci, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)
        cess2.Text = String.Format(deci, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The heading records the C-GST sales-return choice with the picker and branch texts.
        tittlenote.Text = "C - GST Summary    |    Voucher : Sales Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text
        logopnl.Visible = False
    End Sub
End Class
