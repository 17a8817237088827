' Drills down from a tax-summary row in DataGridView1 into the purchase-return transactions behind
' it. The first cell of the current row names a tax category, and the handler turns that name into
' a filter on TransactionsTBLBindingSource built from the two date pickers, the branch, and either
' a chosen voucher name or the 'Purchase Return' voucher type. It then selects TabControl1's third
' tab. If MSTmpCombo is empty it shows the filtered grid; otherwise it shows ReportViewer1 and
' hands off to ShoprintBtn_Click. Every branch fills the heading labels the same way: the category
' name, a return/adjustment suffix, the date range and the generation stamp.
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each category has its own If block rather than an ElseIf chain. Because the tested strings
    ''' all differ, at most one block matches a given cell value. A row whose first cell matches
    ''' none of them leaves the filter and the display as they were. The handler needs DataGridView1
    ''' to have a current row to read.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        'Standard Rated Domestic Purchases
        If DataGridView1.CurrentRow.Cells(0).Value = "Standard Rated Domestic Purchases" Then
            ' When CheckBox6 is checked, only the exact voucher name picked in PurchaseRtnCmb
            ' matches; when it is clear, any voucher whose type is 'Purchase Return' matches.
            If CheckBox6.Checked = True Then
                ' Both date bounds are inclusive. Single quotes in the combo texts are doubled so
                ' they stay inside the filter's string literals; a branch typed as Main's becomes
                ' 'Main''s'. Val(0) concatenates as 0, so the last test reads MTaxPer <>'0' and
                ' keeps only taxed lines.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
            Else
                ' Same filter as above, except that the voucher test is on MVoucherType instead of
                ' the name chosen in PurchaseRtnCmb.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
            End If


            ' Index 2 is the third tab, because TabControl indexes start at zero.
            TabControl1.SelectedIndex = 2

            ' An empty MSTmpCombo selects grid mode; any text in it selects report mode, which
            ' also triggers ShoprintBtn_Click.
            If MSTmpCombo.Text = "" Then
                ' The grid is docked to fill before it is shown, and the report viewer is hidden
                ' so the two do not overlap.
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                ' The cell value has just matched a string literal, so + concatenates here and the
                ' title reads, for example, Standard Rated Domestic Purchases (Return/Adjustment).
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                ' The stamp joins two separate controls, a date picker and a time field, with a
                ' single space.
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ' In report mode the roles are swapped: the viewer fills the area and the grid is
                ' hidden.
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                ' The labels are filled before ShoprintBtn_Click runs, so they already hold this
                ' category's text when that handler executes.
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ' The menu item's own sender and event arguments are passed through unchanged.
                ShoprintBtn_Click(sender, e)
            End If

        End If

        ' Customs-paid or deferred imports are filtered by category alone. There is no MTaxPer
        ' test, so lines at every tax rate are included.
        If DataGridView1.CurrentRow.Cells(0).Value = "Imports Subject To VAT Either Paid At Customs Or Deferred" Then
            If CheckBox6.Checked = True Then
                ' Same voucher, branch and date rules as the standard-rated block, with only the
                ' category literal changed.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'"
            End If


            ' The display steps from here down repeat the standard-rated block exactly; a change
            ' to one block's layout has to be copied into each category.
            TabControl1.SelectedIndex = 2
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

            Else
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ShoprintBtn_Click(sender, e)


            End If
        End If

        ' Reverse-charge imports are also filtered by category alone, with no rate or class
        ' condition.
        If DataGridView1.CurrentRow.Cells(0).Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism" Then
            If CheckBox6.Checked = True Then
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
            Else
                ' In this unchecked branch the voucher type fixes the match to purchase returns
                ' whatever PurchaseRtnCmb shows.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
            End If


            ' Same tab switch and grid/report choice as the other categories.
            TabControl1.SelectedIndex = 2
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ShoprintBtn_Click(sender, e)

            End If
        End If

        ' Domestic reverse-charge purchases match on category only, like the two import categories
        ' above.
        If DataGridView1.CurrentRow.Cells(0).Value = "Purchases Subject To Domestic Reverse Charge Mechanism" Then
            If CheckBox6.Checked = True Then
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
            End If


            TabControl1.SelectedIndex = 2

            ' Grid or report mode is again chosen only by whether MSTmpCombo is empty.
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ShoprintBtn_Click(sender, e)


            End If
        End If

        ' Zero-rated purchases have no category of their own. They are Standard Rated Domestic
        ' Purchases lines with MTaxPer equal to 0 whose class is neither the ProfitMarginCmb text
        ' nor EXEMPT. For example, a zero-rate line classed EXEMPT falls to the Exempt block
        ' instead, and a line with MTaxPer 5 belongs to the standard-rated block.
        If DataGridView1.CurrentRow.Cells(0).Value = "Zero Rated Purchases" Then
            If CheckBox6.Checked = True Then
                ' Val(0) again renders as 0, so the rate test is MTaxPer ='0', the exact
                ' complement of the standard-rated block's test.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
            End If


            ' The display logic is unchanged from the earlier categories.
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ShoprintBtn_Click(sender, e)

            End If
        End If

        ' Exempt purchases may carry either the standard-rated or the exempt category. They must
        ' have class EXEMPT and a zero rate, so zero-rate EXEMPT lines in the standard category
        ' land here rather than under Zero Rated.
        If DataGridView1.CurrentRow.Cells(0).Value = "Exempt Purchases" Then
            If CheckBox6.Checked = True Then
                ' This filter uses spaced AND keywords, a parenthesised OR for the two categories,
                ' and an unquoted numeric 0 for the rate.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherName = '" & PurchaseRtnCmb.Text.Replace("'", "''") & "' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            Else
                ' The unchecked variant differs only in testing MVoucherType instead of the chosen
                ' voucher name.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherType = 'Purchase Return' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            End If


            TabControl1.SelectedIndex = 2

            ' The same empty-or-not test on MSTmpCombo picks grid or report output.
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ShoprintBtn_Click(sender, e)

            End If
        End If


        ' Purchases from non-registered suppliers match on category only.
        If DataGridView1.CurrentRow.Cells(0).Value = "Purchases From Non Registered Supplier" Then
            If CheckBox6.Checked = True Then
                ' The PurchaseRtnCmb and BranchCmb texts get their quotes doubled here, as in
                ' every other filter.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseRtnCmb.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase Return'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
            End If


            ' The tab switch happens after the filter is set.
            TabControl1.SelectedIndex = 2


            ' Grid mode shows the filtered rows directly, with no report handoff.
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ' Report mode shows the viewer and hides the grid.
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False

                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value + " (Return/Adjustment)"
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ' As in the other report branches, the print handler runs only after the filter
                ' and every heading label have been set.
                ShoprintBtn_Click(sender, e)

            End If
        End If
    End Sub
End Class
