' Drills into one purchase line of a tax summary: the category text in the first cell of
' DataGridView1's current row decides which transactions are filtered and where they are shown.
' Each category sets a row filter on a binding source from the DateTimePicker1 to DateTimePicker2
' range, the branch, and either the purchase voucher name (CheckBox6 ticked) or voucher type
' Purchase. It then switches TabControl1 to a detail tab and shows either the filtered grid or
' ReportViewer1, depending on whether a template is chosen, and fills the title, date-range and
' generated-at labels. With a template, the print button's handler runs after the filter and
' labels are set.
Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects DataGridView1 to have a current row, because every block reads
    ''' CurrentRow.Cells(0).Value. The blocks are separate If statements, not ElseIf, but each
    ''' compares the same cell against a different literal, so at most one of them acts on a click;
    ''' an unknown category leaves every filter and view unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        '-------------------------------------------------------Standard Rated Domestic Purchases
        If DataGridView1.CurrentRow.Cells(0).Value = "Standard Rated Domestic Purchases" Then

            ''15
            If CheckBox6.Checked = True Then
                ' The filter uses DataView expression syntax, so text values go inside single
                ' quotes, and apostrophes in the voucher and branch names are doubled so a name
                ' like O'Neil stays one literal. Val(0) concatenates as "0", so the last test
                ' reads MTaxPer <>'0' and keeps only taxed rows, leaving zero-rated rows to the
                ' Zero Rated Purchases block below.
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'")

            Else
                '2.1
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'")
            End If

            ' Tab index 2 is the page holding TransactionsTBLDataGridView and ReportViewer1, the
            ' two views this block toggles between.
            TabControl1.SelectedIndex = 2

            ' An empty MSTmpCombo means no report template is chosen, so the filtered rows are
            ' shown directly in the grid; otherwise the report viewer is used and printing is
            ' started.
            If MSTmpCombo.Text = "" Then
                ' Docking to Fill and hiding the other view keeps just one of the grid and the
                ' viewer on the tab, so both branches set Visible on both controls.
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                ' The report title is the category text itself, so it always matches the summary
                ' row that was clicked.
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                ' DateTimePicker.Text gives the same formatted dates that went into the filter, so
                ' the label shows exactly the range that was applied.
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text


                ' The timestamp comes from two pickers on the form, not from the system clock, so
                ' it shows whatever date and time the user has set there.
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ' The filter and all three labels are set before this call, so the print handler
                ' runs against the already filtered rows and finished headings; the menu item's
                ' sender and event args are passed on unchanged.
                ShoprintBtn_Click(sender, e)

            End If
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------16 . Imports Subject To VAT Either Paid At Customs Or Deferred


        If DataGridView1.CurrentRow.Cells(0).Value = "Imports Subject To VAT Either Paid At Customs Or Deferred" Then
            If CheckBox6.Checked = True Then
                ' Imports cleared at customs come from a separate table, TransactionSingleTBL,
                ' whose columns have the MS prefix, and the date range applies to the customs date
                ' rather than the transaction date. There is no tax-rate test in this filter.
                TransactionSingleTBLBindingSource.Filter = ("MSCustomsDate >= '" & DateTimePicker1.Text + "'and MSCustomsDate <='" & DateTimePicker2.Text & "'and MSVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'")

            Else
                '2.1
                TransactionSingleTBLBindingSource.Filter = ("MSCustomsDate >= '" & DateTimePicker1.Text + "'and MSCustomsDate <='" & DateTimePicker2.Text & "'and MSVoucherType ='Purchase'and MSBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'")
            End If

            ' Tab index 5 holds the single-transaction grid and its own title, date and
            ' generated-at labels, which are separate from the ones on tab 2.
            TabControl1.SelectedIndex = 5

            ' ImportTemplateCmb plays the part that MSTmpCombo plays for tab 2. With a template
            ' chosen, the Else branch does nothing beyond the filter and tab switch already done.
            If ImportTemplateCmb.Text = "" Then
                TransactionSingleTBLDataGridView.Dock = DockStyle.Fill

                TransactionSingleTBLDataGridView.Visible = True

                ImportTittle.Text = DataGridView1.CurrentRow.Cells(0).Value

                ImportDateBetween.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text


                ImportGenerateAt.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

            End If

        End If


        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------17. Imports Subject To VAT Accounted For Through Reverse Charge Mechanism

        If DataGridView1.CurrentRow.Cells(0).Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism" Then
            If CheckBox6.Checked = True Then
                ' Reverse-charge imports are held in the main transactions table, not the customs
                ' table, so they reuse TransactionsTBLBindingSource and tab 2. No tax-rate
                ' condition is added, so rows at any rate in this category are shown.
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'")

            Else
                '2.1
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'")
            End If

            ' Everything from here to the end of the block repeats the Standard Rated view
            ' handling: same tab, same template test and same labels.
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text


                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ShoprintBtn_Click(sender, e)

            End If
        End If



        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------18. Purchases Subject To Domestic Reverse Charge Mechanism

        If DataGridView1.CurrentRow.Cells(0).Value = "Purchases Subject To Domestic Reverse Charge Mechanism" Then
            If CheckBox6.Checked = True Then
                ' Only the category literal differs from the reverse-charge import filter; the
                ' date, voucher and branch parts are built the same way.
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'")

            Else
                '2.1
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'")
            End If


            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text


                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ' As in the other template cases, printing is started last, after the viewer is
                ' made visible and the headings are filled.
                ShoprintBtn_Click(sender, e)
            End If

        End If
        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------19. Zero Rated Purchases

        If DataGridView1.CurrentRow.Cells(0).Value = "Zero Rated Purchases" Then
            ''15

            If CheckBox6.Checked = True Then
                ' Zero-rated rows are not a category of their own here: they are Standard Rated
                ' Domestic Purchases rows whose MTaxPer is '0' and whose MTaxClass is neither
                ' EXEMPT nor the class chosen in ProfitMarginCmb. A row at 0 percent with class
                ' EXEMPT therefore lands under Exempt Purchases instead.
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'")

            Else
                '2.1
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'")

            End If


            ' The view handling below is the same as the Standard Rated block's, so a change to
            ' one is usually needed in the others.
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text


                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ShoprintBtn_Click(sender, e)

            End If
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------20 Exempt Purchases

        If DataGridView1.CurrentRow.Cells(0).Value = "Exempt Purchases" Then
            '15

            If CheckBox6.Checked = True Then
                ' Exempt rows may carry either the Standard Rated Domestic Purchases or the Exempt
                ' Purchases category, so the category test is an OR in brackets; MTaxClass must be
                ' EXEMPT and MTaxPer must be 0. MTaxPer is compared with an unquoted number here,
                ' unlike the quoted '0' used in the other blocks.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherName = '" & PurchaseCombo.Text.Replace("'", "''") & "' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            Else
                '2.1
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherType = 'Purchase' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            End If

            ' Exempt purchases share tab 2 with the other domestic categories, so the template
            ' test again reads MSTmpCombo.
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ' The title, date range and generated-at labels are set before this call, matching
                ' the order used in the other template branches.
                ShoprintBtn_Click(sender, e)
            End If
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''-------------------------21. Purchases From Non Registered Supplier

        If DataGridView1.CurrentRow.Cells(0).Value = "Purchases From Non Registered Supplier" Then

            If CheckBox6.Checked = True Then
                ' Non-registered supplier purchases are chosen only by category, with no tax-rate
                ' or tax-class condition.
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & PurchaseCombo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'")

            Else
                '2.1
                TransactionsTBLBindingSource.Filter = ("MDate >= '" & DateTimePicker1.Text + "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Purchase'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'")
            End If

            ' Like every block except customs imports, this one switches to tab 2 before choosing
            ' between the grid and the report viewer.
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill

                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else

                ReportViewer1.Dock = DockStyle.Fill

                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = DataGridView1.CurrentRow.Cells(0).Value

                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text

                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

                ' The last block also ends in the print handler when a template is chosen; with no
                ' template, the filtered grid is left on screen for the user to view.
                ShoprintBtn_Click(sender, e)

            End If
        End If
    End Sub

End Class
