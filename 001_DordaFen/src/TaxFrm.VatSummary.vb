' Builds the VAT summary shown on TaxFrm from a single click of ViewReport. The handler fills four
' table adapters for the picked dates, then walks the OUTPUT, INPUT and Payment category grids one
' row at a time. For each row whose first cell holds a category name it recognises, it sets a row
' filter on the transactions, single-transaction, profit-margin or ledger-voucher binding source
' and sums a column of that filtered grid into the category row. All blocks share those binding
' source filters, the scratch boxes A11 and A22, and the CheckBox6 switch between matching by
' voucher name and matching by voucher type, so every sum has to come straight after its own
' filter. The filled grids are then summed column by column into text boxes, and output tax, input
' tax and the tax payable are read back from those boxes.
Imports Microsoft.Reporting.WinForms
Imports QRCoder
Imports System.CodeDom
Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the VAT summary. It loads the data set for the chosen dates, then walks the OUTPUT,
    ''' INPUT and Payment category tables and fills their amount and tax columns. Last, it totals
    ''' each table and works out output tax, input tax and the tax payable.
    ''' </summary>
    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' The wait cursor is set on the form and is put back to Default only near the end of the
        ' handler, after every category grid and every total box has been written.
        Cursor = Cursors.WaitCursor

        ' Disabled while the report is built and enabled again at the end of the run.
        ViewReport.Enabled = 0

        ' Both pickers record when the report was run.
        generatedatpicker.Value = Date.Now
        ' Date.Now is read separately for each picker, so the two values can differ by the short
        ' time between the two calls.
        reportgeneratedtime.Value = Date.Now

        ' The four handlers run before any adapter is filled.
        bt1_Click(sender, e)
        ' Each handler gets this click's own sender and e, so inside those handlers the sender is
        ' the ViewReport button, not their own controls.
        bt2_Click(sender, e)
        bt3_Click(sender, e)
        bt4_Click(sender, e)

        'LOADING REPORTS DATASETS

        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Each adapter takes its connection string from Form1.DTConText.Text just before it fills.
        ' Only these fills load data; the per-category filters below narrow what is already in the
        ' data set.
        TransactionsTBLTableAdapter.FillByMDateRange(DordaFenDBDataSet.TransactionsTBL, DateTimePicker1.Value, DateTimePicker2.Value)
        'For Payment Loading 
        LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The ledger vouchers are loaded for the same two picker Values. The Payment loop further
        ' down narrows this table with LedgerVoucherTBLBindingSource and reads the sums from
        ' LedgerVoucherTBLDataGridView.
        LedgerVoucherTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.LedgerVoucherTBL, DateTimePicker1.Value, DateTimePicker2.Value)
        'Loading profit Margin
        ProfitMarginTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' ProfitMarginTBL is read only by the Profit Margin Scheme row of the output grid. That
        ' block filters it through ProfitMarginTBLBindingSource and sums from
        ' ProfitMarginTBLDataGridView.
        ProfitMarginTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.ProfitMarginTBL, DateTimePicker1.Value, DateTimePicker2.Value)
        'Loding single taxable sale
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' TransactionSingleTBL is loaded by its customs date rather than by a voucher date. Only
        ' the customs imports row of the input grid reads it.
        TransactionSingleTBLTableAdapter.FillByMSCustomsDate(DordaFenDBDataSet.TransactionSingleTBL, DateTimePicker1.Value, DateTimePicker2.Value)

        ' The fills above take each picker's Value, while every row filter below builds its date
        ' bounds from each picker's Text, which is the date as the picker displays it. The
        ' category table is not refilled in this handler. The OUTPUT filter only narrows the rows
        ' already bound to TaxCategoryHeadDataGridView, and it stays set until the grand totals at
        ' the end read that grid.
        TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'OUTPUT'"
        ' The filter on the line above must be set before RowCount is read, so the count covers
        ' only OUTPUT rows. Adding 1 and starting the counter at 1 gives exactly RowCount passes:
        ' with 7 rows outRowCount is 8 and i runs 1 to 7.
        Dim outRowCount As Integer = TaxCategoryHeadDataGridView.RowCount + 1
        ' Each pass reads CurrentRow, so the binding source starts at the first row and MoveNext
        ' steps it once per pass. The grid's current row follows the binding source position.
        Me.TaxCategoryHeadBindingSource.MoveFirst()
        '- counting number of rows
        Dim i As Integer = 1
        ' Val turns the Integer count into a Double, so the comparison stays numeric. If the
        ' OUTPUT filter leaves no rows, RowCount is 0, outRowCount is 1 and the body never runs,
        ' so CurrentRow is never read on an empty grid.
        While i < Val(outRowCount)

            ' A block runs only when column 0 holds this exact category text. A row whose name
            ' matches no block keeps whatever values it already had.
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Standard Rated Sales" Then
                ' The Standard Rated Sales block makes four filter-and-sum passes in a fixed
                ' order: sales amount, returns amount, sales tax, then returns tax. The two tax
                ' passes must follow each other, because the net is taken from A11 and A22 right
                ' after the second one.
                If CheckBox6.Checked = True Then
                    ' When CheckBox6 is checked, vouchers are matched by the voucher name picked
                    ' in the combo; otherwise they are matched by the fixed voucher type. Val(0)
                    ' puts 0 into the text, so the last clause reads MTaxPer <>'0'. That leaves
                    ' out zero-rated lines, which the Zero Rated Domestic Sales block counts
                    ' instead.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' In this branch the voucher type is fixed to 'Sales' and SalesCmbo is not
                    ' read; only the branch still comes from a control. Doubling every single
                    ' quote in the combo text keeps a quote typed in that text from closing the
                    ' string literal early inside the filter expression.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                End If

                ' The sum reads whatever rows the grid shows under the filter just set, so each
                ' filter must come right before its own loop. With no matching rows the loop does
                ' not run and 0 is written. Cells(13) is a column position in
                ' TransactionsTBLDataGridView, so reordering the grid columns changes which field
                ' is summed.
                Dim totprov As String = 0
                ' totprov starts as the text "0" because an Integer 0 is assigned to a String.
                ' Each pass adds a cell value to it and stores the result back as text.
                Dim bv As Integer
                For bv = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    ' Cells are read by row index over the grid's visible rows, so only rows that
                    ' pass the filter just set are added. Rows hidden by an earlier filter in this
                    ' block are not counted.
                    totprov += TransactionsTBLDataGridView.Rows(bv).Cells(13).Value
                Next
                ' In the category grid, column 1 holds the sales amount, column 2 the returns
                ' amount and column 3 the net tax. The grand totals at the end add each column
                ' across rows on that layout.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprov

                If CheckBox6.Checked = True Then
                    ' This uses the same clauses as the sales filter, but the voucher name comes
                    ' from SalesRtnCombo. Only sales returns in the Standard Rated Sales category
                    ' with a nonzero rate are counted.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' The unchecked branch matches the fixed voucher type 'Sales Return' in place
                    ' of 'Sales', and the other clauses are unchanged.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                End If

                ' tota adds cell 13 of the return rows, the same cell position the sales amount
                ' used a few lines above.
                Dim tota As String = 0
                Dim cv As Integer
                For cv = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    tota += TransactionsTBLDataGridView.Rows(cv).Cells(13).Value
                Next
                ' The returns amount is stored as its own figure in column 2. Nothing in this
                ' handler subtracts it from the sales amount in column 1.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = tota

                ' This is the same sales filter as the first one, set again because the returns
                ' filter replaced it. This time column 14, the tax on those sales, is summed.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                End If
                ' totprovv sums cell 14 over the sales rows. The sum is not written to the grid;
                ' it is held in A11 until the returns tax is known, and the net is taken then.
                Dim totprovv As String = 0
                Dim dv As Integer
                For dv = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprovv += TransactionsTBLDataGridView.Rows(dv).Cells(14).Value
                Next
                ' A11 and A22 hold the two tax sums between steps. They are read back with Val,
                ' which gives 0 for an empty text.
                A11.Text = totprovv

                ' The returns filter is set again because the sales filter replaced it. This time
                ' the pass collects the tax on the returns, not their amount.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
                End If

                ' totavv sums cell 14 of the Standard Rated Sales return rows, and the result is
                ' held in A22.
                Dim totavv As String = 0
                Dim an As Integer
                For an = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totavv += TransactionsTBLDataGridView.Rows(an).Cells(14).Value
                Next
                ' Every block that works out a net tax overwrites A11 and A22. After the loops,
                ' these boxes hold the figures from whichever such block ran last.
                A22.Text = totavv
                ' Net tax is sales tax less returns tax: 500 on sales and 50 on returns writes
                ' 450.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = Val(A11.Text) - Val(A22.Text)
            End If

            ' The filter here has no tax-rate clause. Column 1 takes the sales amount from column
            ' 15 and column 2 the sales returns amount.
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Sales To Registered Tax Payers In Other GCC States" Then
                ' GCC sales filters have no MTaxPer clause, so lines at any rate under this
                ' category are counted.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
                Else
                    ' With CheckBox6 clear, the match is on the fixed voucher type 'Sales' and the
                    ' branch text.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
                End If

                ' This row makes only two sums, both from cell 15, and no tax sum at all. A11 and
                ' A22 are left as they were.
                Dim totprovv As String = 0
                Dim cp As Integer
                For cp = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprovv += TransactionsTBLDataGridView.Rows(cp).Cells(15).Value
                Next
                ' Column 1 takes the cell 15 sales total for this category. Standard Rated Sales
                ' used cell 13 for the same column.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprovv

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
                Else
                    ' The returns pass changes only the voucher type, to 'Sales Return', and keeps
                    ' the GCC category clause.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
                End If
                Dim tot As String = 0
                Dim cv As Integer
                For cv = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    tot += TransactionsTBLDataGridView.Rows(cv).Cells(15).Value
                Next
                ' Column 2 receives the cell 15 total of the GCC return rows.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = tot
                ' These categories carry no tax here. Column 3 is forced to 0, so they add to the
                ' amount totals but not to output tax.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = 0
            End If

            ' Handled like the GCC row: amounts from column 15, tax forced to 0.
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Sales Subject To Domestic Reverse Charge Mechanism" Then
                ' Reverse charge sales use the same filter shape as GCC sales, with only the
                ' category text changed.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
                End If
                ' The amount comes from cell 15, as in the GCC block.
                Dim totprovv As String = 0
                Dim cp As Integer
                For cp = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprovv += TransactionsTBLDataGridView.Rows(cp).Cells(15).Value
                Next
                ' Column 1 of the reverse charge row holds the sales amount for the period and
                ' branch.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprovv

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
                Else
                    ' The return filter differs from the sales filter only in the voucher type or
                    ' the return combo.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
                End If
                Dim tot As String = 0
                Dim cv As Integer
                For cv = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    tot += TransactionsTBLDataGridView.Rows(cv).Cells(15).Value
                Next
                ' Column 2 gets the reverse charge return amount.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = tot
                ' Writing 0 here keeps this row out of the column 3 sum that later becomes output
                ' tax.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = 0
            End If

            ' The row name Zero Rated Domestic Sales is matched only on the grid side. The
            ' transactions filter inside this block asks for the Standard Rated Sales category
            ' instead.
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Zero Rated Domestic Sales" Then

                If CheckBox6.Checked = True Then
                    ' Zero-rated lines are stored under the Standard Rated Sales category and told
                    ' apart by a tax rate of 0. Lines in the profit margin class or the EXEMPT
                    ' class are left out of this row.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                Else
                    ' ProfitMarginCmb.Text goes into the filter as it stands, so whichever class
                    ' name that combo shows is the one left out. If that combo shows EXEMPT, the
                    ' clause simply repeats the EXEMPT exclusion.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                End If
                ' Zero-rated amounts are summed from cell 15, not cell 13 as in the standard-rated
                ' row.
                Dim totprov As String = 0
                Dim nj As Integer
                For nj = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprov += TransactionsTBLDataGridView.Rows(nj).Cells(15).Value
                Next
                ' Column 1 receives the zero-rated sales amount.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprov

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                Else
                    ' The zero-rated return filter keeps the same class and rate clauses, with the
                    ' voucher type set to 'Sales Return'.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                End If
                Dim totpr As String = 0
                Dim ve As Integer
                For ve = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totpr += TransactionsTBLDataGridView.Rows(ve).Cells(15).Value
                Next
                ' Column 2 receives the zero-rated return amount.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = totpr
                ' There is no tax on zero-rated sales here, so column 3 is set to 0 rather than
                ' left with whatever it held before.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = 0
            End If

            'Export
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Exports" Then

                If CheckBox6.Checked = True Then
                    ' Exports are matched only on the Exports category, with no rate clause and no
                    ' class clause.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesCmbo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Exports'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Exports'"
                End If
                ' The export sales amount is summed from cell 15.
                Dim totprov As String = 0
                Dim jp As Integer
                For jp = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprov += TransactionsTBLDataGridView.Rows(jp).Cells(15).Value
                Next
                ' Column 1 takes the export sales total.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprov

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + SalesRtnCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Exports'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Sales Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Exports'"
                End If
                ' totprs sums cell 15 of the export return rows.
                Dim totprs As String = 0
                Dim rt As Integer
                For rt = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprs += TransactionsTBLDataGridView.Rows(rt).Cells(15).Value
                Next
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = totprs
                ' Export tax is forced to 0, as for the other output rows that are not
                ' standard-rated.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = 0
            End If
            ' Exempt Sales is the only output row whose filter accepts two category values.
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Exempt Sales" Then

                If CheckBox6.Checked = True Then
                    ' Exempt lines may carry either the Standard Rated Sales or the Exempt Sales
                    ' category; they are picked out by MTaxClass 'EXEMPT' with a rate of 0. The
                    ' zero-rated filter excludes EXEMPT, so a Standard Rated Sales line with a
                    ' rate of 0 lands in one of the two rows, not both.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + SalesCmbo.Text.Replace("'", "''") + "' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                Else
                    ' The two category tests sit inside parentheses, so the AND clauses around
                    ' them apply to both. Without the parentheses, the OR would split the
                    ' expression and let Exempt Sales lines through without the date, branch or
                    ' class checks.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherType = 'Sales' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                End If

                ' The exempt sales amount comes from cell 15.
                Dim totprov As String = 0
                Dim opi As Integer
                For opi = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprov += TransactionsTBLDataGridView.Rows(opi).Cells(15).Value

                Next
                ' Column 1 takes the exempt sales amount.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totprov

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + SalesRtnCombo.Text.Replace("'", "''") + "' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                Else
                    ' The returns filter keeps the same bracketed pair of categories and the
                    ' EXEMPT clauses.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherType = 'Sales Return' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                End If

                Dim totp As String = 0
                Dim cn As Integer
                For cn = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totp += TransactionsTBLDataGridView.Rows(cn).Cells(15).Value
                Next
                ' Column 2 takes the exempt return amount.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = totp
                ' Column 3 is 0, so exempt lines add nothing to output tax.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = 0
            End If

            ' Profit margin figures come from ProfitMarginTBL, not TransactionsTBL, and only the
            ' sales side is read. Column 12 becomes the amount, column 13 the tax, and returns are
            ' written as "0".
            If TaxCategoryHeadDataGridView.CurrentRow.Cells.Item(0).Value = "Profit Margin Scheme" Then
                ' The profit margin row filters ProfitMarginTBLBindingSource on its own
                ' PM-prefixed columns. There is no category clause, so every profit margin line
                ' for the period and branch is counted.
                If CheckBox6.Checked = True Then
                    ProfitMarginTBLBindingSource.Filter = "PMDate >= '" + DateTimePicker1.Text + "'and PMDate <='" + DateTimePicker2.Text + "'and PMVcName ='" + SalesCmbo.Text.Replace("'", "''") + "'and PMBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
                Else
                    ' With CheckBox6 clear, PMVCType must be 'Sales'. The checked branch matches
                    ' PMVcName against SalesCmbo instead.
                    ProfitMarginTBLBindingSource.Filter = "PMDate >= '" + DateTimePicker1.Text + "'and PMDate <='" + DateTimePicker2.Text + "'and PMVCType ='Sales'and PMBranch ='" + BranchCmb.Text.Replace("'", "''") + "'"
                End If
                ' totpr sums cell 13 of the profit margin grid, and that sum becomes the tax in
                ' column 3.
                Dim totpr As String = 0
                Dim et As Integer
                For et = 0 To Me.ProfitMarginTBLDataGridView.RowCount - 1 Step +1

                    totpr += ProfitMarginTBLDataGridView.Rows(et).Cells(13).Value
                Next
                ' Unlike the standard-rated row, the tax is written before the amount. The order
                ' does not matter here, because both sums read the same filtered profit margin
                ' rows.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(3).Value = totpr


                Dim totp As String = 0
                Dim ct As Integer
                For ct = 0 To Me.ProfitMarginTBLDataGridView.RowCount - 1 Step +1
                    ' Cell 12 of the profit margin grid gives the amount that goes into column 1.
                    totp += ProfitMarginTBLDataGridView.Rows(ct).Cells(12).Value
                Next
                TaxCategoryHeadDataGridView.CurrentRow.Cells(1).Value = totp
                ' The returns column is written as the text "0", whereas other rows are given the
                ' number 0.
                TaxCategoryHeadDataGridView.CurrentRow.Cells(2).Value = "0"

            End If
            ' On the last row MoveNext leaves the position where it is. The counter, not the
            ' position, ends the loop.
            Me.TaxCategoryHeadBindingSource.MoveNext()
            ' i counts passes, one category row per pass, so the loop runs once for each OUTPUT
            ' row counted before it started.
            i = i + 1
        End While
        ' Moves the selection back to the first row so the grid does not stay on the last
        ' category.
        Me.TaxCategoryHeadBindingSource.MoveFirst()

        ''InputTax-INPUT
        TaxCategoryHeadBindingSource1.Filter = "TAXCatShortNo = 'INPUT'"
        ' Uses the same counting scheme as the output loop, here over the INPUT categories in
        ' DataGridView1 after the filter above is set.
        Dim inRowCount As Integer = DataGridView1.RowCount + 1
        ' MoveFirst on the second binding source puts DataGridView1's current row on the first
        ' INPUT category before the loop reads CurrentRow.
        Me.TaxCategoryHeadBindingSource1.MoveFirst()
        '- counting number of rows
        Dim ii As Integer = 1
        ' As in the output loop, an empty INPUT filter gives inRowCount 1 and no passes.
        While ii < Val(inRowCount)

            ' Purchases follow the standard-rated sales block: column 13 gives the purchase and
            ' purchase return amounts, and column 14 gives their tax. The tax difference goes to
            ' column 3.
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Standard Rated Domestic Purchases" Then
                ' When CheckBox6 is checked, the purchase blocks take the voucher name from
                ' PurchaseCombo for purchases and from PurchaseRtnCmb for purchase returns.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' With CheckBox6 clear, the fixed voucher type is 'Purchase', and the rate
                    ' must not be 0.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                End If

                ' totto sums cell 13 of the standard-rated purchase rows, and the total goes into
                ' column 1.
                Dim totto As String = 0
                Dim qr As Integer
                For qr = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totto += TransactionsTBLDataGridView.Rows(qr).Cells(13).Value
                Next
                DataGridView1.CurrentRow.Cells(1).Value = totto

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' 'Purchase Return' is the fixed voucher type when CheckBox6 is clear.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                End If
                Dim totd As String = 0
                Dim kh As Integer
                For kh = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totd += TransactionsTBLDataGridView.Rows(kh).Cells(13).Value
                Next
                ' Column 2 of the input row takes the purchase return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totd

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' The purchase filter is set again so the next pass can collect the tax from
                    ' cell 14.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                End If

                Dim totdd As String = 0
                Dim gd As Integer
                For gd = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totdd += TransactionsTBLDataGridView.Rows(gd).Cells(14).Value
                Next
                ' The purchase tax goes into A11, the same scratch box the output loop used, and
                ' replaces whatever it held.
                A11.Text = totdd

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                Else
                    ' This filter picks out the purchase return lines once more, now to collect
                    ' their tax.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" & Val(0) & "'"
                End If

                Dim totdfd As String = 0
                Dim kt As Integer
                For kt = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totdfd += TransactionsTBLDataGridView.Rows(kt).Cells(14).Value
                Next
                ' A22 takes the purchase return tax, and the subtraction just below reads both
                ' boxes back at once.
                A22.Text = totdfd

                ' Example: tax of 800 on purchases and 100 on purchase returns gives 700 in column
                ' 3, which feeds input tax below.
                DataGridView1.CurrentRow.Cells(3).Value = Val(A11.Text) - Val(A22.Text)
            End If
            '---  Imports Subject To VAT Either Paid At Customs Or Deferred
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Imports Subject To VAT Either Paid At Customs Or Deferred" Then
                If CheckBox6.Checked = True Then
                    ' Customs imports come from TransactionSingleTBL and are matched on the
                    ' customs date, not the voucher date. There is no return side, so column 2 is
                    ' set to 0.
                    TransactionSingleTBLBindingSource.Filter = "MSCustomsDate >= '" + DateTimePicker1.Text + "'and MSCustomsDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MSBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'"
                Else
                    ' The fields here carry the MS prefix of TransactionSingleTBL, including
                    ' MSVoucherType 'Purchase'. This block changes only
                    ' TransactionSingleTBLBindingSource and leaves the transactions filter as it
                    ' was.
                    TransactionSingleTBLBindingSource.Filter = "MSCustomsDate >= '" + DateTimePicker1.Text + "'and MSCustomsDate <='" + DateTimePicker2.Text + "'and MSVoucherType ='Purchase'and MSBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MSTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'"
                End If
                ' totto is declared again here. Each If body is its own scope, so it does not
                ' clash with the totto of the standard-rated purchases block.
                Dim totto As String = 0
                Dim lk As Integer
                For lk = 0 To Me.TransactionSingleTBLDataGridView.RowCount - 1 Step +1
                    ' Column 11 gives the amount. Column 12, summed below, goes straight into the
                    ' tax column.
                    totto += TransactionSingleTBLDataGridView.Rows(lk).Cells(11).Value
                Next
                DataGridView1.CurrentRow.Cells(1).Value = totto
                ' With no return side for customs imports, column 2 is set to 0.
                DataGridView1.CurrentRow.Cells(2).Value = 0

                ' tatot sums cell 12 of the customs grid, which uses the same filter as the amount
                ' pass.
                Dim tatot As String = 0
                Dim nb As Integer
                For nb = 0 To Me.TransactionSingleTBLDataGridView.RowCount - 1 Step +1
                    tatot += TransactionSingleTBLDataGridView.Rows(nb).Cells(12).Value
                Next
                ' The customs tax is written as it is, with nothing subtracted, so column 3 equals
                ' the cell 12 sum.
                DataGridView1.CurrentRow.Cells(3).Value = tatot
            End If


            ' Same shape as Standard Rated Domestic Purchases: amounts from column 13, and the tax
            ' difference from column 14 into column 3.
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism" Then
                ' Reverse charge imports have no rate clause, so every line under this category
                ' counts, whatever its MTaxPer.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                End If
                ' totb sums cell 13 of the reverse charge import purchases into column 1.
                Dim totb As String = 0
                Dim ui As Integer
                For ui = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totb += TransactionsTBLDataGridView.Rows(ui).Cells(13).Value
                Next
                DataGridView1.CurrentRow.Cells(1).Value = totb

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                Else
                    ' The return pass for reverse charge imports changes only the voucher type or
                    ' the combo used.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                End If
                Dim totbb As String = 0
                Dim vu As Integer
                For vu = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbb += TransactionsTBLDataGridView.Rows(vu).Cells(13).Value
                Next
                ' Column 2 takes the reverse charge import return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totbb

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                End If
                ' totbv sums the purchase tax in cell 14, and the result is held in A11.
                Dim totbv As String = 0
                Dim st As Integer
                For st = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbv += TransactionsTBLDataGridView.Rows(st).Cells(14).Value
                Next
                A11.Text = totbv

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'"
                End If
                ' totbg sums the return tax in cell 14, and the result is held in A22.
                Dim totbg As String = 0
                Dim rs As Integer
                For rs = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbg += TransactionsTBLDataGridView.Rows(rs).Cells(14).Value
                Next
                A22.Text = totbg

                ' Example: reverse charge import tax of 200 with 20 on returns puts 180 in column
                ' 3.
                DataGridView1.CurrentRow.Cells(3).Value = Val(A11.Text) - Val(A22.Text)
            End If

            ' Same shape again: amounts from column 13, and purchase tax less purchase return tax
            ' from column 14.
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Purchases Subject To Domestic Reverse Charge Mechanism" Then
                ' Domestic reverse charge purchases make four passes in the order amount, return
                ' amount, tax, return tax, with no rate clause.
                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                End If

                Dim totbh As String = 0
                Dim tu As Integer
                For tu = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbh += TransactionsTBLDataGridView.Rows(tu).Cells(13).Value
                Next
                ' Column 1 takes the cell 13 purchase amount for this category.
                DataGridView1.CurrentRow.Cells(1).Value = totbh

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                End If
                Dim totbhb As String = 0
                Dim ev As Integer
                For ev = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbhb += TransactionsTBLDataGridView.Rows(ev).Cells(13).Value
                Next
                ' Column 2 takes the cell 13 return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totbhb

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                End If
                Dim totbph As String = 0
                Dim eve As Integer
                For eve = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbph += TransactionsTBLDataGridView.Rows(eve).Cells(14).Value
                Next
                ' The purchase tax from cell 14 is held in A11.
                A11.Text = totbph

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'"
                End If
                Dim totbphv As String = 0
                Dim ws As Integer
                For ws = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbphv += TransactionsTBLDataGridView.Rows(ws).Cells(14).Value
                Next
                ' The return tax from cell 14 is held in A22.
                A22.Text = totbphv

                ' The net tax, purchase tax less return tax, goes into column 3 and so counts
                ' toward input tax.
                DataGridView1.CurrentRow.Cells(3).Value = Val(A11.Text) - Val(A22.Text)
            End If

            ' Zero-rated purchases sit under the Standard Rated Domestic Purchases category with a
            ' rate of 0, excluding the profit margin and EXEMPT classes. The MTaxPer <>'0' clause
            ' in the standard block keeps the two rows apart. Column 3 is 0.
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Zero Rated Purchases" Then

                If CheckBox6.Checked = True Then
                    ' The class exclusions mirror the zero-rated sales filter and use the same
                    ' ProfitMarginCmb text.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                End If
                ' Zero-rated purchase amounts come from cell 15.
                Dim totbp As String = 0
                Dim wr As Integer
                For wr = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbp += TransactionsTBLDataGridView.Rows(wr).Cells(15).Value
                Next
                ' Column 1 takes the zero-rated purchase amount.
                DataGridView1.CurrentRow.Cells(1).Value = totbp

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
                End If
                Dim totbpd As String = 0
                Dim yu As Integer
                For yu = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbpd += TransactionsTBLDataGridView.Rows(yu).Cells(15).Value
                Next
                ' Column 2 takes the zero-rated purchase return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totbpd
                ' Column 3 is set to 0, so zero-rated purchases add nothing to input tax.
                DataGridView1.CurrentRow.Cells(3).Value = 0
            End If

            'exempted
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Exempt Purchases" Then
                If CheckBox6.Checked = True Then
                    ' As with exempt sales, lines are picked out by the EXEMPT class with a rate
                    ' of 0, whichever of the two categories they carry.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + PurchaseCombo.Text.Replace("'", "''") + "' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                Else
                    ' As in the exempt sales filter, the parentheses keep the OR between the two
                    ' categories from escaping the AND clauses around it.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherType = 'Purchase' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                End If

                Dim totbp As String = 0
                ' ui is declared again here, in a different block from the ui of the reverse
                ' charge imports row.
                Dim ui As Integer
                For ui = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totbp += TransactionsTBLDataGridView.Rows(ui).Cells(15).Value

                Next
                ' Column 1 takes the exempt purchase amount from cell 15.
                DataGridView1.CurrentRow.Cells(1).Value = totbp

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + PurchaseRtnCmb.Text.Replace("'", "''") + "' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherType = 'Purchase Return' AND MBranch = '" + BranchCmb.Text.Replace("'", "''") + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" + ProfitMarginCmb.Text + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
                End If

                Dim totby As String = 0
                Dim wa As Integer
                For wa = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totby += TransactionsTBLDataGridView.Rows(wa).Cells(15).Value
                Next
                ' Column 2 takes the exempt purchase return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totby
                ' Column 3 is 0, so exempt purchases add nothing to input tax.
                DataGridView1.CurrentRow.Cells(3).Value = 0
            End If
            ' Purchases from non-registered suppliers add no input tax here: amounts come from
            ' column 15 and column 3 is 0.
            If DataGridView1.CurrentRow.Cells.Item(0).Value = "Purchases From Non Registered Supplier" Then

                If CheckBox6.Checked = True Then
                    ' Non-registered supplier purchases are matched only on their own category,
                    ' with no rate or class clause.
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseCombo.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
                End If
                Dim totprov As String = 0
                Dim de As Integer
                For de = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprov += TransactionsTBLDataGridView.Rows(de).Cells(15).Value
                Next
                ' Column 1 takes the cell 15 purchase amount.
                DataGridView1.CurrentRow.Cells(1).Value = totprov

                If CheckBox6.Checked = True Then
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + PurchaseRtnCmb.Text.Replace("'", "''") + "'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
                Else
                    TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherType ='Purchase Return'and MBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'"
                End If
                Dim totprsd As String = 0
                Dim ty As Integer
                For ty = 0 To Me.TransactionsTBLDataGridView.RowCount - 1 Step +1
                    totprsd += TransactionsTBLDataGridView.Rows(ty).Cells(15).Value
                Next
                ' Column 2 takes the cell 15 return amount.
                DataGridView1.CurrentRow.Cells(2).Value = totprsd
                DataGridView1.CurrentRow.Cells(3).Value = 0
            End If

            ' MoveNext moves DataGridView1's current row to the next INPUT category for the next
            ' pass.
            Me.TaxCategoryHeadBindingSource1.MoveNext()
            ii = ii + 1
        End While
        ' After the loop, DataGridView1's selection goes back to its first INPUT row.
        Me.TaxCategoryHeadBindingSource1.MoveFirst()

        'Payment Table in report
        TaxCategoryHeadBindingSource2.Filter = "TAXCatShortNo = 'Payment'"
        ' Counts only the Payment categories once the filter above is set, with the same RowCount
        ' + 1 scheme.
        Dim payRowCount As Integer = DataGridView2.RowCount + 1
        ' The Payment grid is put on its first row before CurrentRow is read.
        Me.TaxCategoryHeadBindingSource2.MoveFirst()
        '- counting number of rows
        Dim payIndex As Integer = 1
        ' An empty Payment filter gives payRowCount 1 and no passes.
        While payIndex < Val(payRowCount)

            ' Out of Scope rows are always written as 0 and no ledger rows are read for them.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Out of Scope" Then
                ' Both columns are set to 0, so an Out of Scope row adds nothing to the payment
                ' totals.
                DataGridView2.CurrentRow.Cells(1).Value = 0
                DataGridView2.CurrentRow.Cells(2).Value = 0
            End If

            ' Payment rows come from LedgerVoucherTBL, filtered by branch and voucher date. Column
            ' 7 gives the amount in column 1 and column 9 the tax in column 2.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Standard Rated Domestic" Then
                ' When CheckBox6 is checked, the match is on LedSinVoucherName from PaymentCmb.
                ' Otherwise LedSinVoucherType must be 'Payment'.
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                End If
                ' total sums cell 7 of the filtered ledger voucher grid.
                Dim total As String = 0
                ' The counter is written [of] because Of is a reserved word in Visual Basic, and
                ' the brackets let it serve as a name.
                Dim [of] As Integer
                For [of] = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    total += LedgerVoucherTBLDataGridView.Rows([of]).Cells(7).Value
                Next
                DataGridView2.CurrentRow.Cells(1).Value = total


                ' The same filter is set again, so columns 1 and 2 come from the same payment
                ' rows.
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                End If
                Dim totj As String = 0
                Dim dh As Integer
                For dh = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totj += LedgerVoucherTBLDataGridView.Rows(dh).Cells(9).Value
                Next
                ' Column 2 takes the cell 9 sum of the same payment rows.
                DataGridView2.CurrentRow.Cells(2).Value = totj
            End If

            ' Standard Rated Import payments use the same two-sum shape as the domestic row, with
            ' only the category text changed.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Standard Rated Import" Then
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Import'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Import'"
                End If
                ' totgh and tr are declared again in each payment block, since each If body is its
                ' own scope.
                Dim totgh As String = 0
                Dim tr As Integer
                For tr = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgh += LedgerVoucherTBLDataGridView.Rows(tr).Cells(7).Value
                Next
                DataGridView2.CurrentRow.Cells(1).Value = totgh


                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Import'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Standard Rated Import'"
                End If
                Dim totgj As String = 0
                Dim tn As Integer
                For tn = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgj += LedgerVoucherTBLDataGridView.Rows(tn).Cells(9).Value
                Next
                ' Column 2 takes the cell 9 sum of the import payment rows.
                DataGridView2.CurrentRow.Cells(2).Value = totgj
            End If

            ' The category text is matched exactly, spelling included, against both the grid row
            ' and LedTAXCatShortNo. Both must stay identical to the stored category names for this
            ' row to be filled.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Zero Rated Demestic" Then
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                End If
                Dim totgh As String = 0
                Dim tr As Integer
                For tr = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    ' The amount comes from cell 7, as in the other payment rows.
                    totgh += LedgerVoucherTBLDataGridView.Rows(tr).Cells(7).Value
                Next
                DataGridView2.CurrentRow.Cells(1).Value = totgh


                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                End If
                Dim totgj As String = 0
                Dim tn As Integer
                For tn = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgj += LedgerVoucherTBLDataGridView.Rows(tn).Cells(9).Value
                Next
                DataGridView2.CurrentRow.Cells(2).Value = totgj
            End If

            ' Zero Rated Import payments also take cell 9 as they stand; their tax column is not
            ' forced to 0.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Zero Rated Import" Then
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Import'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Import'"
                End If
                Dim totgh As String = 0
                Dim tr As Integer
                For tr = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgh += LedgerVoucherTBLDataGridView.Rows(tr).Cells(7).Value
                Next
                DataGridView2.CurrentRow.Cells(1).Value = totgh


                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Import'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Zero Rated Import'"
                End If
                Dim totgj As String = 0
                Dim tn As Integer
                For tn = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgj += LedgerVoucherTBLDataGridView.Rows(tn).Cells(9).Value
                Next
                DataGridView2.CurrentRow.Cells(2).Value = totgj
            End If

            ' Exempted payment rows are summed like the others. Their tax column is whatever cell
            ' 9 holds for those ledger lines, not a forced 0.
            If DataGridView2.CurrentRow.Cells.Item(0).Value = "Exempted" Then
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Exempted'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Exempted'"
                End If

                Dim totgh As String = 0
                Dim tr As Integer
                For tr = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgh += LedgerVoucherTBLDataGridView.Rows(tr).Cells(7).Value

                Next
                DataGridView2.CurrentRow.Cells(1).Value = totgh
                If CheckBox6.Checked = True Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Exempted'"
                Else
                    LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") + "'and LedTAXCatShortNo ='Exempted'"
                End If
                Dim totgj As String = 0
                Dim tn As Integer
                For tn = 0 To Me.LedgerVoucherTBLDataGridView.RowCount - 1 Step +1
                    totgj += LedgerVoucherTBLDataGridView.Rows(tn).Cells(9).Value

                Next
                ' Column 2 of the Exempted row adds to the payment tax total, like every other
                ' Payment row.
                DataGridView2.CurrentRow.Cells(2).Value = totgj
            End If

            ' MoveNext moves the Payment grid to its next category.
            Me.TaxCategoryHeadBindingSource2.MoveNext()
            payIndex = payIndex + 1
        End While
        ' The Payment grid's selection goes back to its first row.
        Me.TaxCategoryHeadBindingSource2.MoveFirst()

        ' The grand totals add each column over every output row, including rows no block filled.
        Dim totTSA1 As String = 0
        Dim xg As Integer
        ' The rows come straight from the output grid, whose OUTPUT filter is still set, so only
        ' OUTPUT categories enter these sums.
        For xg = 0 To Me.TaxCategoryHeadDataGridView.RowCount - 1 Step +1
            totTSA1 += TaxCategoryHeadDataGridView.Rows(xg).Cells(1).Value
        Next
        ' TSA1 shows the column 1 total of the output rows.
        TSA1.Text = totTSA1

        Dim totTSa2 As String = 0
        Dim vb As Integer
        For vb = 0 To Me.TaxCategoryHeadDataGridView.RowCount - 1 Step +1
            totTSa2 += TaxCategoryHeadDataGridView.Rows(vb).Cells(2).Value
        Next
        ' TSa2 shows the column 2 total of the output rows.
        TSa2.Text = totTSa2

        Dim totTSa3 As String = 0
        Dim bn As Integer
        For bn = 0 To Me.TaxCategoryHeadDataGridView.RowCount - 1 Step +1
            totTSa3 += TaxCategoryHeadDataGridView.Rows(bn).Cells(3).Value
        Next
        ' TSa3 is the only output total used in the tax calculation below. TSA1 and TSa2 are shown
        ' but not read again here.
        TSa3.Text = totTSa3

        Dim totTPa1 As String = 0
        Dim nm As Integer
        ' DataGridView1 still carries the INPUT filter, so these three sums cover only the input
        ' categories.
        For nm = 0 To Me.DataGridView1.RowCount - 1 Step +1
            totTPa1 += DataGridView1.Rows(nm).Cells(1).Value
        Next
        TPa1.Text = totTPa1

        Dim totTPa2 As String = 0
        Dim ml As Integer
        For ml = 0 To Me.DataGridView1.RowCount - 1 Step +1
            totTPa2 += DataGridView1.Rows(ml).Cells(2).Value
        Next
        TPa2.Text = totTPa2

        Dim totTPa3 As String = 0
        Dim hk As Integer
        For hk = 0 To Me.DataGridView1.RowCount - 1 Step +1
            totTPa3 += DataGridView1.Rows(hk).Cells(3).Value
        Next
        ' TPa3, the input tax column total, is one of the two parts of input tax. TPa1 and TPa2
        ' are shown only.
        TPa3.Text = totTPa3

        ' Payments have only two columns. The column 2 sum below is the one that feeds input tax.
        Dim totTPyA1 As String = 0
        Dim jk As Integer
        For jk = 0 To Me.DataGridView2.RowCount - 1 Step +1
            totTPyA1 += DataGridView2.Rows(jk).Cells(1).Value
        Next
        ' TpyA1 holds the payment amount total and is not used in any tax figure.
        TpyA1.Text = totTPyA1

        Dim totTPyA2 As String = 0
        Dim cx As Integer
        For cx = 0 To Me.DataGridView2.RowCount - 1 Step +1
            totTPyA2 += DataGridView2.Rows(cx).Cells(2).Value
        Next
        TPyA2.Text = totTPyA2


        ' Output tax is the column 3 sum of the output table. That is the standard-rated net tax
        ' plus the profit margin tax, since the other output rows are 0.
        OutputTax.Text = Val(TSa3.Text)

        ' Input tax adds the purchase tax column to the tax on payments. Example: 300 purchase tax
        ' and 50 payment tax give 350. With output tax of 1,000 the payable is 650, and it turns
        ' negative when input tax is larger.
        InputTaxTot.Text = Val(TPa3.Text) + Val(TPyA2.Text)
        ' The payable is worked from the two texts just written, read back with Val, not from the
        ' running sums.
        TaxPayabletxt.Text = Val(OutputTax.Text) - Val(InputTaxTot.Text)

        ' This is reached only when every step above completes. An exception thrown earlier leaves
        ' the wait cursor and the disabled button in place, because nothing in the handler
        ' restores them on failure.
        Cursor = Cursors.Default

        ' Assigning 1 converts to True and enables the button again.
        ViewReport.Enabled = 1
        ' Shows the filled report panel and hides the picture box once the figures are ready.
        Panel1.Dock = DockStyle.Fill
        ' Hiding the picture box leaves the report panel as the only view.
        PictureBox1.Visible = False

        ' Focus goes to the output grid, which the earlier MoveFirst left on its first row.
        TaxCategoryHeadDataGridView.Focus()
    End Sub

End Class
