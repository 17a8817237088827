' Produces GST summary totals on the analysis form for one voucher type at a time. Each button
' handler first narrows the tax summary binding source to a date range, a branch and a voucher
' name. It then chooses which tax columns of the grid to show and walks the filtered grid rows,
' summing fixed column positions into the total labels. The sums are reformatted with the decimal
' pattern held in the main MDI form's text box, and a header line describing the selection is
' written to the title label. The handlers share the grid, the binding source and the total
' labels, so the handler that ran last decides what is displayed. The filter must be set before
' the summing loops, because the grid lists only the rows the filter keeps.
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows every tax column and totals all tax components for sales return vouchers. When
    ''' CheckBox6 is checked, the voucher name is taken from SalesRtnCombo instead of the fixed
    ''' text, so a differently named sales return voucher can be summarised.
    ''' </summary>
    Private Sub totalstrngstbtn_Click(sender As Object, e As EventArgs) Handles totalstrngstbtn.Click
        If CheckBox6.Checked = True Then
            ' Both date bounds are inclusive and are compared using the pickers' display text.
            ' Single quotes in the branch and voucher names are doubled, so a branch called Main's
            ' stays one literal in the filter expression instead of ending it early.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & SalesRtnCombo.Text.Replace("'", "''") & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & "Sales Return" & "'"
        End If
        ' Columns 16 to 24 hold the tax component amounts. All of them are made visible here,
        ' whereas the S-GST handler hides 18 to 24, so this step restores them after that view.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = True
        ' The accumulator is text, and each += is late-bound. With a numeric cell value, the
        ' running text is turned back into a number, added, and stored as text again. Starting
        ' from 0 means an empty filter result still leaves parseable text for the CDbl calls
        ' further down.
        Dim x As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' Column 12 feeds the gross total. The loops below follow the same pattern for columns
            ' 13, 14, 24, 17, 19, 21 and 23, each summed into its own label.
            x += TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = (x)

        Dim d As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            d += TaxSummaryTBLDataGridView.Rows(i).Cells(13).Value
        Next
        disccounttotal.Text = (d)

        Dim t As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            t += TaxSummaryTBLDataGridView.Rows(i).Cells(14).Value
        Next
        taxabletotal.Text = (t)

        Dim gs As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ' Column 24 goes to the overall GST label. It is summed on its own rather than built
            ' from the component totals, so it reflects whatever that column holds.
            gs += TaxSummaryTBLDataGridView.Rows(i).Cells(24).Value
        Next
        totalgst2.Text = (gs)

        Dim sg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sg += TaxSummaryTBLDataGridView.Rows(i).Cells(17).Value
        Next
        sgst2.Text = (sg)

        Dim cg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cg += TaxSummaryTBLDataGridView.Rows(i).Cells(19).Value
        Next
        cgst2.Text = (cg)

        Dim ig As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ig += TaxSummaryTBLDataGridView.Rows(i).Cells(21).Value
        Next
        igst2.Text = (ig)

        Dim ce As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ce += TaxSummaryTBLDataGridView.Rows(i).Cells(23).Value
        Next
        cess2.Text = (ce)

        ' Builds a composite format from the main form's setting. If that text box holds N2, the
        ' pattern is {0:N2} and a sum of 12345.5 becomes 12,345.50.
        Dim decms As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        ' Each label is parsed back to Double before formatting, because the loops left plain
        ' numeric text there. The comma removal on the next line then turns 12,345.50 into
        ' 12345.50, keeping group separators out of the shown total.
        grosstotal.Text = String.Format(decms, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(decms, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(decms, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(decms, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(decms, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(decms, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(decms, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(decms, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The header records the voucher, date range and branch. The voucher part is the fixed
        ' text whichever way CheckBox6 is set.
        tittlenote.Text = "Total GST Summary" & Space(4) & "|" & Space(4) & "Voucher : Sales Return" & Space(4) & "|" & Space(4) & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & Space(4) & "|" & Space(4) & "Branch : " & BranchCmb.Text
        ' Hides the logo panel once the totals and header are filled in.
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Applies the same steps as the sales return handler to purchase vouchers. When CheckBox6 is
    ''' checked, the name comes from PurchaseCombo; otherwise the fixed name Purchase is matched.
    ''' </summary>
    Private Sub totalpurchasegstbtn_Click(sender As Object, e As EventArgs) Handles totalpurchasegstbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & "Purchase" & "'"
        End If
        ' Shows all tax columns, undoing any hiding left by the S-GST view.
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = True
        ' Uses the same column-to-label mapping as the sales return totals. Column 12 is gross, 13
        ' discount, 14 taxable and 24 overall GST, and 17, 19, 21 and 23 go to the component
        ' labels.
        Dim x As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            x += TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = (x)

        Dim d As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            d += TaxSummaryTBLDataGridView.Rows(i).Cells(13).Value
        Next
        disccounttotal.Text = (d)

        Dim t As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            t += TaxSummaryTBLDataGridView.Rows(i).Cells(14).Value
        Next
        taxabletotal.Text = (t)

        Dim gs As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            gs += TaxSummaryTBLDataGridView.Rows(i).Cells(24).Value
        Next
        totalgst2.Text = (gs)

        Dim sg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sg += TaxSummaryTBLDataGridView.Rows(i).Cells(17).Value
        Next
        sgst2.Text = (sg)

        Dim cg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cg += TaxSummaryTBLDataGridView.Rows(i).Cells(19).Value
        Next
        cgst2.Text = (cg)

        Dim ig As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ig += TaxSummaryTBLDataGridView.Rows(i).Cells(21).Value
        Next
        igst2.Text = (ig)

        Dim ce As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ce += TaxSummaryTBLDataGridView.Rows(i).Cells(23).Value
        Next
        cess2.Text = (ce)

        ' The format pattern is read again on each click, so a change to the main form's decimal
        ' setting shows up on the next summary.
        Dim decms As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        grosstotal.Text = String.Format(decms, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(decms, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(decms, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(decms, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(decms, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(decms, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(decms, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(decms, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The header names Purchase as the voucher and carries the same date and branch details as
        ' the filter.
        tittlenote.Text = "Total GST Summary" & Space(4) & "|" & Space(4) & "Voucher : Purchase" & Space(4) & "|" & Space(4) & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & Space(4) & "|" & Space(4) & "Branch : " & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Totals all tax components for purchase return vouchers. With CheckBox6 checked, the voucher
    ''' name is read from PurchaseRtnCmb; otherwise the fixed name Purchase Return is matched.
    ''' </summary>
    Private Sub totalpurchasertngstbtn_Click(sender As Object, e As EventArgs) Handles totalpurchasertngstbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & "Purchase Return" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        TaxSummaryTBLDataGridView.Columns(18).Visible = True
        TaxSummaryTBLDataGridView.Columns(19).Visible = True
        TaxSummaryTBLDataGridView.Columns(20).Visible = True
        TaxSummaryTBLDataGridView.Columns(21).Visible = True
        TaxSummaryTBLDataGridView.Columns(22).Visible = True
        TaxSummaryTBLDataGridView.Columns(23).Visible = True
        TaxSummaryTBLDataGridView.Columns(24).Visible = True
        ' The summing loops run over the rows the purchase return filter left in the grid, so
        ' RowCount here counts only those rows.
        Dim x As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            x += TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = (x)

        Dim d As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            d += TaxSummaryTBLDataGridView.Rows(i).Cells(13).Value
        Next
        disccounttotal.Text = (d)

        Dim t As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            t += TaxSummaryTBLDataGridView.Rows(i).Cells(14).Value
        Next
        taxabletotal.Text = (t)

        Dim gs As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            gs += TaxSummaryTBLDataGridView.Rows(i).Cells(24).Value
        Next
        totalgst2.Text = (gs)

        Dim sg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            sg += TaxSummaryTBLDataGridView.Rows(i).Cells(17).Value
        Next
        sgst2.Text = (sg)

        Dim cg As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            cg += TaxSummaryTBLDataGridView.Rows(i).Cells(19).Value
        Next
        cgst2.Text = (cg)

        Dim ig As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ig += TaxSummaryTBLDataGridView.Rows(i).Cells(21).Value
        Next
        igst2.Text = (ig)

        Dim ce As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            ce += TaxSummaryTBLDataGridView.Rows(i).Cells(23).Value
        Next
        cess2.Text = (ce)

        ' Same decimal pattern lookup as the other handlers, so every summary shares one display
        ' precision.
        Dim decms As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        grosstotal.Text = String.Format(decms, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(decms, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(decms, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(decms, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(decms, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(decms, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(decms, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(decms, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The header states the Purchase Return voucher alongside the date range and branch.
        tittlenote.Text = "Total GST Summary" & Space(4) & "|" & Space(4) & "Voucher : Purchase Return" & Space(4) & "|" & Space(4) & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & Space(4) & "|" & Space(4) & "Branch : " & BranchCmb.Text
        logopnl.Visible = False
    End Sub

    ''' <summary>
    ''' Reports only the S-GST component for sales vouchers. With CheckBox6 checked, the voucher
    ''' name comes from SalesCmbo; otherwise the fixed name Sales is matched.
    ''' </summary>
    Private Sub sgstsalesbtn_Click(sender As Object, e As EventArgs) Handles sgstsalesbtn.Click
        If CheckBox6.Checked = True Then
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'"
        Else
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" & DateTimePicker1.Text & "'and TSDate <='" & DateTimePicker2.Text & "'and TSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and TSVoucherName ='" & "Sales" & "'"
        End If
        TaxSummaryTBLDataGridView.Columns(16).Visible = True
        TaxSummaryTBLDataGridView.Columns(17).Visible = True
        ' Columns 18 to 24 are hidden, so among the tax columns only 16 and 17 remain. They stay
        ' hidden until one of the other handlers shows them again.
        TaxSummaryTBLDataGridView.Columns(18).Visible = False
        TaxSummaryTBLDataGridView.Columns(19).Visible = False
        TaxSummaryTBLDataGridView.Columns(20).Visible = False
        TaxSummaryTBLDataGridView.Columns(21).Visible = False
        TaxSummaryTBLDataGridView.Columns(22).Visible = False
        TaxSummaryTBLDataGridView.Columns(23).Visible = False
        TaxSummaryTBLDataGridView.Columns(24).Visible = False
        Dim x As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            x += TaxSummaryTBLDataGridView.Rows(i).Cells(12).Value
        Next
        grosstotal.Text = (x)

        Dim d As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            d += TaxSummaryTBLDataGridView.Rows(i).Cells(13).Value
        Next
        disccounttotal.Text = (d)

        Dim t As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            t += TaxSummaryTBLDataGridView.Rows(i).Cells(14).Value
        Next
        taxabletotal.Text = (t)

        ' Only column 17 is summed among the tax columns, and its total goes to sgst2. Gross,
        ' discount and taxable totals are still computed from columns 12 to 14 above.
        Dim gs As String = 0
        For i = 0 To TaxSummaryTBLDataGridView.RowCount - 1
            gs += TaxSummaryTBLDataGridView.Rows(i).Cells(17).Value
        Next
        sgst2.Text = (gs)

        ' The other tax labels are set to 0 as text, so the formatting steps below can still parse
        ' them with CDbl. They then show with the same decimal pattern, for example 0.00 under N2.
        totalgst2.Text = (0)

        cgst2.Text = (0)

        igst2.Text = (0)

        cess2.Text = (0)

        Dim decms As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        grosstotal.Text = String.Format(decms, CDbl(grosstotal.Text))
        grosstotal.Text = grosstotal.Text.Replace(",", String.Empty)

        disccounttotal.Text = String.Format(decms, CDbl(disccounttotal.Text))
        disccounttotal.Text = disccounttotal.Text.Replace(",", String.Empty)

        taxabletotal.Text = String.Format(decms, CDbl(taxabletotal.Text))
        taxabletotal.Text = taxabletotal.Text.Replace(",", String.Empty)

        totalgst2.Text = String.Format(decms, CDbl(totalgst2.Text))
        totalgst2.Text = totalgst2.Text.Replace(",", String.Empty)

        sgst2.Text = String.Format(decms, CDbl(sgst2.Text))
        sgst2.Text = sgst2.Text.Replace(",", String.Empty)

        cgst2.Text = String.Format(decms, CDbl(cgst2.Text))
        cgst2.Text = cgst2.Text.Replace(",", String.Empty)

        igst2.Text = String.Format(decms, CDbl(igst2.Text))
        igst2.Text = igst2.Text.Replace(",", String.Empty)

        cess2.Text = String.Format(decms, CDbl(cess2.Text))
        cess2.Text = cess2.Text.Replace(",", String.Empty)

        ' The header marks this as the S-GST summary for Sales vouchers, with the chosen date
        ' range and branch.
        tittlenote.Text = "S - GST Summary" & Space(4) & "|" & Space(4) & "Voucher : Sales" & Space(4) & "|" & Space(4) & "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text & Space(4) & "|" & Space(4) & "Branch : " & BranchCmb.Text
        logopnl.Visible = False
    End Sub

End Class
