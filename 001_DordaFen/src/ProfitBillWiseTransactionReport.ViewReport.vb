' Builds a bill-wise profit report for one voucher type on a Windows form. The view button checks
' the user's permission row in the database and refreshes the report heading row stored for the
' branch. It then loads the transactions for the voucher and date range and narrows them with a
' binding-source filter built from the branch and condition combos. Finally it sums fixed grid
' columns into the totals labels and formats them with the decimal pattern held on the main form.
' Other handlers switch between the data grid and an RDLC report viewer, remember the chosen
' template in a file, minimise or close the form, and open a settings menu.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class ProfitBillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report in order: permission check, heading update, data load, filter,
    ''' costing, totals, formatting, then column setup.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        pvtittle.Text = VoucherCmb.Text + " " + "Profit Analysis"

        pvtittle.Visible = True

        'User Permision'

        con21.ConnectionString = Form1.DTConText.Text
        ' Closes the connection if an earlier run left it open, because Open throws on an already
        ' open connection.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If

        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The user name is passed as a parameter. The voucher key is fixed, so this check always
        ' reads the "Sales Profit Analysis" permission, whatever voucher is selected.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr = cmd21.ExecuteReader
        ' If the user has no permission row, ViewTxt keeps whatever text it already had, so only
        ' the exact value "Block" denies access.
        If dr.Read Then
            ViewTxt.Text = dr(0).ToString
        End If
        con21.Close()
        'User Permision'

        If ViewTxt.Text = "Block" Then

            MsgBox("User permission denied.")

        Else

            ' For a stock transfer, ComboBox1 is the source branch and ComboBox4 the destination.
            ' Equal values stop the run before the cursor changes or any data loads.
            If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then

                MsgBox("Error : Same Branch and destination Branch.")
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor

            ' Both pickers are set to now so their Text gives the date and the time for the
            ' "Report Generated At" line.
            generatedatpicker.Value = DateTime.Now
            reportgeneratedtime.Value = DateTime.Now


            pvtittle.Text = VoucherCmb.Text + " " + "Profit Analysis"
            Me.Text = VoucherCmb.Text + " " + "Report Bill Wise"
            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
            ' The adapter takes its connection string from Form1 at run time, so each run follows
            ' whatever database Form1 currently points to.
            Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
            ' Single quotes are doubled so a branch name stays one filter literal, e.g. O'Neil
            ' becomes RptBranch = 'O''Neil'.
            Me.ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
            ' Writes the heading, date range and generation time into the first heading row of the
            ' branch. A row for that branch must already exist, or CurrentRow has nothing to write
            ' into.
            Me.ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
            Me.ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
            Me.ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
            ' Validate and EndEdit commit the pending grid edits into the dataset, so that Update
            ' can send them to the database.
            Me.Validate()
            Me.ReportTittleBindingSource.EndEdit()
            Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)


            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' The query already limits rows to the voucher name and picker dates. The
            ' binding-source filters below narrow these rows further in memory.
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, VoucherCmb.Text, DateTimePicker1.Value, DateTimePicker2.Value)

            Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
            ' Keeps only the company row of the selected branch in view.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"

            Me.ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"

            ' Source branch filtering applies only when all-branches is unchecked. Normal vouchers
            ' match MSBranch, while stock transfers match MSTransactionBranch and
            ' MSDestinationBranch.
            If allbranchcheck.Checked = False Then

                ' Each condition adds one extra column test to the base voucher, branch and date
                ' filter. If ConditionCmb matches none of the listed texts, the filter keeps its
                ' previous value.
                If ConditionCmb.Text = "Default Report" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        ' The voucher name is not quote-escaped, unlike the branch. The date
                        ' bounds use the pickers' displayed text.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'"
                    End If

                End If

                ' Adds MSModeOfPayment equal to the MOPCmb selection.
                If ConditionCmb.Text = "By Mode Of Payment" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSModeOfPayment ='" & MOPCmb.Text.Replace("'", "''") & "'"
                    End If


                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'" & "and MSModeOfPayment ='" & MOPCmb.Text.Replace("'", "''") & "'"
                    End If

                End If

                ' Adds MSParyt, written as it stands, equal to the PartyCombo selection.
                If ConditionCmb.Text = "By Party" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then


                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSParyt ='" & PartyCombo.Text.Replace("'", "''") & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'" & "and MSParyt ='" & PartyCombo.Text.Replace("'", "''") & "'"
                    End If

                End If

                ' Adds MSEmployee equal to the EmployeeCmb selection.
                If ConditionCmb.Text = "By Employee" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'" & "and MSEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                    End If

                End If

                ' Adds MSUser equal to the UserCmb selection.
                If ConditionCmb.Text = "By User" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'" & "and MSUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                    End If


                End If

                ' Adds MSProcessStatus equal to the StatusCmb selection.
                If ConditionCmb.Text = "By Voucher Status" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'" & "and MSProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                    End If

                End If

            End If

            ' With all branches checked, only the branch condition is dropped. Stock Transfer
            ' shows every row of the period.
            If allbranchcheck.Checked = True Then
                ' Clears any earlier filter first, so any case below that sets nothing shows all
                ' rows loaded by the voucher and date query.
                TransactionSingleTBLBindingSource.RemoveFilter()

                If ConditionCmb.Text = "Default Report" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then
                        ' Same base filter as the single-branch case, minus the branch test.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'"
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then

                    End If
                End If

                If ConditionCmb.Text = "By Mode Of Payment" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        ' Voucher and date filter plus mode of payment, for all branches.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSModeOfPayment ='" & MOPCmb.Text.Replace("'", "''") & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then


                    End If

                End If

                If ConditionCmb.Text = "By Party" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then


                        ' Voucher and date filter plus party, for all branches.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSParyt ='" & PartyCombo.Text.Replace("'", "''") & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then

                    End If


                End If

                If ConditionCmb.Text = "By Employee" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        ' Voucher and date filter plus employee, for all branches.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then

                    End If

                End If

                If ConditionCmb.Text = "By User" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        ' Voucher and date filter plus user, for all branches.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSUser ='" & UserCmb.Text.Replace("'", "''") & "'"

                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then

                    End If

                End If

                If ConditionCmb.Text = "By Voucher Status" Then

                    If VoucherCmb.Text <> "Stock Transfer" Then

                        ' Voucher and date filter plus process status, for all branches.
                        Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VoucherCmb.Text & "'" & "and MSDate >= '" & DateTimePicker1.Text & "'" & "and MSDate <='" & DateTimePicker2.Text & "'" & "and MSProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                    End If

                    If VoucherCmb.Text = "Stock Transfer" Then

                    End If

                End If

            End If

            ' Called once the filter is final and before the totals are read from the grid.
            Call CostingCalc()

            ' Shows the grid in place of the report viewer and fills the area with it. The panel
            ' toggles match those used when the viewer is closed.
            TransactionSingleTBLDataGridView.Visible = True
            ReportViewer1.Visible = False

            TransactionSingleTBLDataGridView.Dock = DockStyle.Fill

            Panel12.Visible = True
            Panel3.Visible = False
            Panel9.Visible = True
            Panel6.Visible = True

            ' The logo panel is hidden and the date-range and generated-at labels are shown in the
            ' on-screen header.
            logopnl.Visible = False
            pvdatebetween.Visible = True
            pvrptgenat.Visible = True

            '-----------Calculate Grand Total starts---------------
            Dim sumgrandtotal As String = 0

            ' Columns are read by position, so cells 13 to 40 must stay in this order in the grid.
            ' Moving a column changes which figure each label shows.
            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Column 13 is summed into the grand total.
                sumgrandtotal = sumgrandtotal + TransactionSingleTBLDataGridView.Rows(jk).Cells(13).Value
            Next
            grandtotaltxt.Text = sumgrandtotal

            Dim sumofdis As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Column 14 is summed into the discount.
                sumofdis = sumofdis + TransactionSingleTBLDataGridView.Rows(jk).Cells(14).Value
            Next
            discoundtxt.Text = sumofdis


            Dim sumtax As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Columns 15 and 16 hold the taxable and non-taxable amounts.
                sumtax = sumtax + TransactionSingleTBLDataGridView.Rows(jk).Cells(15).Value
            Next
            taxabletxt.Text = sumtax

            Dim sumntax As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumntax = sumntax + TransactionSingleTBLDataGridView.Rows(jk).Cells(16).Value
            Next
            nontaxabletxt.Text = sumntax


            Dim sumoftax As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Column 17 is the tax total and column 18 is the net amount.
                sumoftax = sumoftax + TransactionSingleTBLDataGridView.Rows(jk).Cells(17).Value
            Next
            taxtxt.Text = sumoftax

            Dim sumofnetamt As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofnetamt = sumofnetamt + TransactionSingleTBLDataGridView.Rows(jk).Cells(18).Value
            Next
            netamt.Text = sumofnetamt


            Dim sumofcashamt As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Columns 21, 23 and 25 are the cash, bank and credit amounts, and column 28 is
                ' the extra account amount.
                sumofcashamt = sumofcashamt + TransactionSingleTBLDataGridView.Rows(jk).Cells(21).Value
            Next
            cashamt.Text = sumofcashamt

            Dim sumofbankamt As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofbankamt = sumofbankamt + TransactionSingleTBLDataGridView.Rows(jk).Cells(23).Value
            Next
            bankamt.Text = sumofbankamt

            Dim sumofcreditamt As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofcreditamt = sumofcreditamt + TransactionSingleTBLDataGridView.Rows(jk).Cells(25).Value
            Next
            creditamt.Text = sumofcreditamt


            Dim sumofextraaccamt As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofextraaccamt = sumofextraaccamt + TransactionSingleTBLDataGridView.Rows(jk).Cells(28).Value
            Next
            extraaccamt.Text = sumofextraaccamt

            Dim sumofsgst As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Columns 32 to 35 are SGST, CGST, IGST and cess. They are added again below to
                ' give the total GST.
                sumofsgst = sumofsgst + TransactionSingleTBLDataGridView.Rows(jk).Cells(32).Value
            Next
            sgst.Text = sumofsgst

            Dim sumofcgst As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofcgst = sumofcgst + TransactionSingleTBLDataGridView.Rows(jk).Cells(33).Value
            Next
            cgst.Text = sumofcgst

            Dim sumofigst As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofigst = sumofigst + TransactionSingleTBLDataGridView.Rows(jk).Cells(34).Value
            Next
            igsttxt.Text = sumofigst

            Dim sumofcess As String = 0

            For jk As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                sumofcess = sumofcess + TransactionSingleTBLDataGridView.Rows(jk).Cells(35).Value
            Next
            cesstxt.Text = sumofcess


            Dim sumofprofit As String = 0

            For kh As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                ' Column 40 is summed into the profit label.
                sumofprofit = sumofprofit + TransactionSingleTBLDataGridView.Rows(kh).Cells(40).Value
            Next
            ProfitLBL.Text = sumofprofit

            ' Val reads each label's leading number. This runs before formatting adds any
            ' separators, e.g. 9 + 9 + 0 + 1.5 gives 19.5.
            totalgst.Text = Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text)

            '--------------Decimal Formatting As Per User Input Starts------------------
            Dim sss As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

            ' Each label is parsed with CDbl, formatted, and then stripped of commas, so 1,234.50
            ' becomes 1234.50. A blank label would make CDbl throw.
            grandtotaltxt.Text = String.Format(sss, CDbl(grandtotaltxt.Text))
            grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", String.Empty)

            discoundtxt.Text = String.Format(sss, CDbl(discoundtxt.Text))
            discoundtxt.Text = discoundtxt.Text.Replace(",", String.Empty)

            taxabletxt.Text = String.Format(sss, CDbl(taxabletxt.Text))
            taxabletxt.Text = taxabletxt.Text.Replace(",", String.Empty)

            nontaxabletxt.Text = String.Format(sss, CDbl(nontaxabletxt.Text))
            nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", String.Empty)

            taxtxt.Text = String.Format(sss, CDbl(taxtxt.Text))
            taxtxt.Text = taxtxt.Text.Replace(",", String.Empty)

            netamt.Text = String.Format(sss, CDbl(netamt.Text))
            netamt.Text = netamt.Text.Replace(",", String.Empty)

            cashamt.Text = String.Format(sss, CDbl(cashamt.Text))
            cashamt.Text = cashamt.Text.Replace(",", String.Empty)

            bankamt.Text = String.Format(sss, CDbl(bankamt.Text))
            bankamt.Text = bankamt.Text.Replace(",", String.Empty)

            creditamt.Text = String.Format(sss, CDbl(creditamt.Text))
            creditamt.Text = creditamt.Text.Replace(",", String.Empty)

            extraaccamt.Text = String.Format(sss, CDbl(extraaccamt.Text))
            extraaccamt.Text = extraaccamt.Text.Replace(",", String.Empty)

            sgst.Text = String.Format(sss, CDbl(sgst.Text))
            sgst.Text = sgst.Text.Replace(",", String.Empty)

            cgst.Text = String.Format(sss, CDbl(cgst.Text))
            cgst.Text = cgst.Text.Replace(",", String.Empty)

            igsttxt.Text = String.Format(sss, CDbl(igsttxt.Text))
            igsttxt.Text = igsttxt.Text.Replace(",", String.Empty)

            cesstxt.Text = String.Format(sss, CDbl(cesstxt.Text))
            cesstxt.Text = cesstxt.Text.Replace(",", String.Empty)

            totalgst.Text = String.Format(sss, CDbl(totalgst.Text))
            totalgst.Text = totalgst.Text.Replace(",", String.Empty)

            ' Profit gets the same format and comma stripping as the other totals.
            ProfitLBL.Text = String.Format(sss, CDbl(ProfitLBL.Text))
            ProfitLBL.Text = ProfitLBL.Text.Replace(",", String.Empty)
            '--------------Decimal Formatting As Per User Input Ends------------------

            ColumnsBtn_Click(sender, e)

            ' The wait cursor is reset only on this path. The permission denial never set it, and
            ' the same-branch error exits before setting it.
            Cursor = Cursors.Default

        End If

    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub


    ''' <summary>
    ''' Shows the filtered data through an RDLC template picked by name, after recording that name
    ''' in a file next to the executable.
    ''' </summary>
    Private Sub pvtemplatepreviewbtn_Click(sender As Object, e As EventArgs) Handles pvtemplatepreviewbtn.Click

        ' Without a template name, no report path can be built, so the handler stops here.
        If pvtemplatescmb.Text = "" Then

            MsgBox("Please select a template")

            Exit Sub

        End If

        Dim pathString As String = My.Application.Info.DirectoryPath
        Dim filename As String

        filename = pathString + "\SaleProfitBill.dll"

        Dim path As String = filename
        ' The old file is deleted first. The writer opens in append mode, so without the delete,
        ' the names of earlier runs would pile up in the file.
        If File.Exists(path) Then
            File.Delete(path)
        End If

        Dim sw As StreamWriter

        sw = My.Computer.FileSystem.OpenTextFileWriter(filename, True)

        ' The file holds just the template name, one line, after each preview.
        sw.WriteLine(pvtemplatescmb.Text)

        sw.Close()

        TransactionSingleTBLDataGridView.Visible = False
        ReportViewer1.Visible = True

        ReportViewer1.Dock = DockStyle.Fill
        ' The template is loaded from Templates\Reports\SaleProfitBill under the application
        ' folder, and the file must be named after the selection with an .rdlc extension.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdlc"
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Acts as Back while the report viewer is showing. Otherwise it closes the form.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        If ReportViewer1.Visible = True Then

            ' Restores the grid layout set by the view button. Panel6 is not touched here.
            TransactionSingleTBLDataGridView.Visible = True
            ReportViewer1.Visible = False

            TransactionSingleTBLDataGridView.Dock = DockStyle.Fill

            Panel3.Visible = False
            Panel12.Visible = True
            Panel9.Visible = True

        Else

            Me.Close()
            ' Clears all SqlClient connection pools after closing, so pooled connections opened by
            ' this form's adapters are released.
            SqlConnection.ClearAllPools()

        End If

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pttempsettlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked

        ' MousePosition gives screen coordinates, which the context menu's Show(x, y) expects, so
        ' the menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)

    End Sub
End Class
