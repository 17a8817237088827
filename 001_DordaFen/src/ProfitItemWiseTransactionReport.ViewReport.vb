' Builds an on-screen profit analysis for one voucher type over a date range when the report
' button is clicked. The handler first reads the user's view permission from UsrPrmiss. It then
' stores the report heading, date range and generation time in the branch's ReportTittle row,
' loads the voucher's transactions for the period, and narrows them with a BindingSource filter
' chosen from the branch, the all-branches box and the condition combo. Next it shows the
' transaction grid, runs the costing step for some costing choices, sums fixed grid columns into
' the total textboxes and formats them with the company's decimal pattern. Last, it passes control
' to the column and VAT-profit button handlers.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Partial Public Class ProfitItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report in one pass. Every table adapter and the direct SqlConnection take
    ''' their connection string from Form1.DTConText.Text, and the current user comes from
    ''' MdiMainFrm.UserLBL.Text, so both forms must already hold those values when the button is
    ''' clicked.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The heading is set here, before the permission check, and set again further down; only
        ' the later assignments also change the window caption.
        pvtittle.Text = VoucherCmb.Text & " Profit Analysis"
        con21.ConnectionString = Form1.DTConText.Text
        ' con21 is declared outside this method, so it may still be open from an earlier use;
        ' closing it first avoids the exception SqlConnection.Open raises on a connection that is
        ' already open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        ' CreateCommand returns a new command with an empty parameter list, so @PerUserName is
        ' added only once per click even though cmd21 is a field.
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The permission row is looked up under the fixed voucher name 'Sales Profit Analysis',
        ' whatever voucher type VoucherCmb holds; the user name goes in as a parameter rather than
        ' being spliced into the SQL text.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        ' This call executes the SELECT and discards its rows; the reader opened on the next line
        ' executes the same query a second time to read the value.
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader
        ' Only the first row's PView is used. If the user has no matching row, ViewTxt keeps
        ' whatever text it already had, and the decision below rests on that earlier value.
        If dr21.Read Then
            ViewTxt.Text = dr21.Item(0).ToString
        End If
        con21.Close()
        ' Only the exact text Block denies access; any other PView value, including an empty one,
        ' lets the report run.
        If ViewTxt.Text = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' A stock transfer needs different source and destination branches: ComboBox1 supplies
            ' the source branch and ComboBox4 the destination, as the transfer filters below show.
            If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then
                MsgBox("Error : Same Branch and destination Branch.")
            Else
                ' The wait cursor is set back only at the end of the handler, so an exception
                ' anywhere in between leaves it showing.
                Me.Cursor = Cursors.WaitCursor
                ' Both pickers are set to the same instant. The generated-at text below joins
                ' their displayed Text, so how it looks depends on each picker's format settings.
                generatedatpicker.Value = Date.Now
                reportgeneratedtime.Value = Date.Now
                pvtittle.Text = VoucherCmb.Text & " Profit Analysis"
                Me.Text = VoucherCmb.Text & " Profit Analysis"
                ' The dates enter the heading as the pickers display them, not as DateTime values.
                pvdatebetween.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ' Each table adapter gets the connection string before it is used because each one
                ' carries its own connection object.
                ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
                ' The whole ReportTittle table is loaded and then narrowed to the selected branch.
                ' Doubling single quotes keeps a branch named Kid's Corner inside the filter
                ' literal as 'Kid''s Corner' instead of ending the literal early.
                ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
                ' Heading, date range and generated-at text go into columns 2, 3 and 4 of the
                ' current row. The branch must therefore have at least one ReportTittle row,
                ' because with no match CurrentRow is Nothing, and the grid must keep its columns
                ' in those positions.
                ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
                ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
                ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
                ' Validate and EndEdit commit the cell edits into the underlying DataRow first;
                ' without them Update would find no pending change and the stored heading would
                ' keep its old text.
                Me.Validate()
                ReportTittleBindingSource.EndEdit()
                ' Update writes the changed ReportTittle row back to the database, so anything
                ' that reads the title table afterwards sees this run's heading.
                ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
                TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The fill asks for the chosen voucher and date range and passes the picker values
                ' as strings made by CStr. The BindingSource filters below only narrow the rows
                ' this fill loaded.
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, CStr(DateTimePicker1.Value), CStr(DateTimePicker2.Value))
                CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
                ' Company details are loaded whole and filtered to the selected branch, in the
                ' same way as the title table.
                CompanyTBLBindingSource.Filter = "ComBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
                ' The title filter is applied again after the company fill, with the same
                ' expression as before.
                ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
                ' Single-branch path: each filter starts with voucher, branch and date range and
                ' then adds at most one column chosen by ConditionCmb. If ConditionCmb matches
                ' none of the listed texts, Filter stays as it was, which may be the expression
                ' from the previous click.
                If allbranchcheck.Checked = False Then
                    If ConditionCmb.Text = "Default Report" Then
                        ' Ordinary vouchers match the branch on MBranch. Stock transfers instead
                        ' match MTransactionBranch and also MDestinationBranch, so a transfer row
                        ' appears only under its exact source-to-destination pair.
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            ' For voucher Sales and branch Kid's Corner the expression begins
                            ' MVoucherName = 'Sales'and MBranch ='Kid''s Corner'and MDate >= ' and
                            ' then carries on with the pickers' display text, so the pickers' text
                            ' format reaches the date comparison unchanged.
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Each condition below repeats the default expression and appends one equality
                    ' on a TransactionsTBL column, with the value taken from that condition's own
                    ' combo box and its quotes doubled.
                    If ConditionCmb.Text = "By Mode Of Payment" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            ' A payment mode of Cash adds and MMop ='Cash' after the date range.
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Party reports compare MParty with the exact text of PartyCombo, so a party
                    ' whose text differs only in spacing or spelling yields no rows.
                    If ConditionCmb.Text = "By Party" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MParty ='" & PartyCombo.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MParty ='" & PartyCombo.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Employee and user reports match MEmployee and MUser against the text in
                    ' EmployeeCmb and UserCmb.
                    If ConditionCmb.Text = "By Employee" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By User" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Voucher status is matched on the MProcessStatus column.
                    If ConditionCmb.Text = "By Voucher Status" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' The item condition compares MItemCode, so ItemCombo's text must be the item
                    ' code itself for any row to match.
                    If ConditionCmb.Text = "By Item" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MItemCode ='" & ItemCombo.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MItemCode ='" & ItemCombo.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Category, manufacturer, tax class, mode of item, section and price list each
                    ' compare one column of the same name with the text of the matching combo.
                    If ConditionCmb.Text = "By Category" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MCategory ='" & CategoryCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MCategory ='" & CategoryCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Manufacturer" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MManufacturer ='" & ManufactCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MManufacturer ='" & ManufactCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Tax Class" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MTaxClass ='" & TaxClassCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MTaxClass ='" & TaxClassCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Mode Of Item" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MModeOfItem ='" & Modeofitemcmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MModeOfItem ='" & Modeofitemcmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Section" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MSection ='" & SectionCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MSection ='" & SectionCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Pricelist" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MPriceList ='" & PriceListCmb.Text.Replace("'", "''") & "'"
                        End If
                        If VoucherCmb.Text = "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MPriceList ='" & PriceListCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
                ' With all branches checked there is no Stock Transfer case, so that voucher type
                ' shows every branch's rows of the period.
                If allbranchcheck.Checked = True Then
                    ' RemoveFilter first clears the single-branch expression or the previous
                    ' click's filter. A Stock Transfer voucher, or a ConditionCmb text with no
                    ' case below, therefore shows every row the fill loaded.
                    TransactionsTBLBindingSource.RemoveFilter()
                    ' Without a branch term, the default filter keeps only voucher and date range,
                    ' so rows from every branch in the period are listed together.
                    If ConditionCmb.Text = "Default Report" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
                        End If
                    End If
                    ' The all-branch conditions mirror the single-branch ones, each adding its one
                    ' column equality after the date range with no branch term.
                    If ConditionCmb.Text = "By Mode Of Payment" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Party" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MParty ='" & PartyCombo.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Employee" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By User" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Voucher Status" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    ' Across all branches the item filter still compares MItemCode with
                    ' ItemCombo's text, so one item's sales from every branch are combined.
                    If ConditionCmb.Text = "By Item" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MItemCode ='" & ItemCombo.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Category" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MCategory ='" & CategoryCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Manufacturer" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MManufacturer ='" & ManufactCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Tax Class" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MTaxClass ='" & TaxClassCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Mode Of Item" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MModeOfItem ='" & Modeofitemcmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Section" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MSection ='" & SectionCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                    If ConditionCmb.Text = "By Pricelist" Then
                        If VoucherCmb.Text <> "Stock Transfer" Then
                            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MPriceList ='" & PriceListCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
            End If
            ' This block and everything after it run whenever permission is not blocked, including
            ' after the same-branch message; in that case the grid keeps whatever filter and rows
            ' it already had.
            pvtittle.Visible = True
            TransactionsTBLDataGridView.Visible = True
            ' The report viewer and logo panel are hidden and the grid is docked to fill its
            ' container, which switches the form from report view to grid view.
            ReportViewer1.Visible = False
            TransactionsTBLDataGridView.Dock = DockStyle.Fill
            Panel9.Visible = True
            Panel12.Visible = True
            Panel3.Visible = False
            Panel9.Visible = True
            Panel6.Visible = True
            logopnl.Visible = False
            pvdatebetween.Visible = True
            pvrptgenat.Visible = True
            ' CostingCalc runs only when the costing choice is not Item Master Cost. It runs
            ' before any totals are summed, so any values it writes into the grid are included in
            ' them.
            If CostingCmb.Text <> "Item Master Cost" Then
                Call CostingCalc()
            End If
            ' Each total goes through every row the grid counts and adds the cell at a fixed
            ' column index, 27 for quantity here. Totals therefore cover only rows that pass the
            ' BindingSource filter, and moving or inserting a column shifts which value is summed.
            Dim totqty As String = 0
            ' The running total is declared As String and added to Object cell values, so Visual
            ' Basic's late-bound + operator does the conversion on each step; an empty grid leaves
            ' the starting 0.
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totqty = totqty + TransactionsTBLDataGridView.Rows(i).Cells(27).Value
            Next
            qtytxt.Text = totqty
            ' Columns 35, 37, 39 and 41 feed the SGST, CGST, IGST and cess boxes, and the combined
            ' GST total further down is built from these four.
            Dim totsgst As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totsgst = totsgst + TransactionsTBLDataGridView.Rows(i).Cells(35).Value
            Next
            sgst.Text = totsgst
            Dim totcgst As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totcgst = totcgst + TransactionsTBLDataGridView.Rows(i).Cells(37).Value
            Next
            cgst.Text = totcgst
            Dim totigst As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totigst = totigst + TransactionsTBLDataGridView.Rows(i).Cells(39).Value
            Next
            igsttxt.Text = totigst
            Dim totcess As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totcess = totcess + TransactionsTBLDataGridView.Rows(i).Cells(41).Value
            Next
            cesstxt.Text = totcess
            ' Columns 42 to 46 give the grand total, discount, taxable, tax and net amounts, in
            ' that order.
            Dim totalamt As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totalamt = totalamt + TransactionsTBLDataGridView.Rows(i).Cells(42).Value
            Next
            grandtotaltxt.Text = totalamt
            Dim totdisc As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totdisc = totdisc + TransactionsTBLDataGridView.Rows(i).Cells(43).Value
            Next
            discoundtxt.Text = totdisc
            Dim tottaxable As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                tottaxable = tottaxable + TransactionsTBLDataGridView.Rows(i).Cells(44).Value
            Next
            taxabletxt.Text = tottaxable
            Dim tottax As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                tottax = tottax + TransactionsTBLDataGridView.Rows(i).Cells(45).Value
            Next
            taxtxt.Text = tottax
            Dim totnet As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totnet = totnet + TransactionsTBLDataGridView.Rows(i).Cells(46).Value
            Next
            netamt.Text = totnet
            ' Profit comes from column 51 and the non-taxable amount from column 53.
            Dim totprofit As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totprofit = totprofit + TransactionsTBLDataGridView.Rows(i).Cells(51).Value
            Next
            ProfitTxt.Text = totprofit
            Dim totnontaxable As String = 0
            For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
                totnontaxable = totnontaxable + TransactionsTBLDataGridView.Rows(i).Cells(53).Value
            Next
            nontaxabletxt.Text = totnontaxable
            ' Total GST is added up from the four textboxes while they still hold unformatted
            ' sums. Val reads each text's leading number, so SGST 12.5, CGST 12.5, IGST 0 and cess
            ' 0 give 25.
            totalgst.Text = Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text)
            Dim DesPoint As String
            ' Builds a composite format from the company's decimal-places setting: a setting of N2
            ' gives {0:N2}, which turns 1234.5 into 1,234.50.
            DesPoint = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' Each box was just set from its running total, which starts at 0, so CDbl gets a
            ' number here even when the grid has no rows.
            grandtotaltxt.Text = String.Format(DesPoint, CDbl(grandtotaltxt.Text))
            ' Group separators are removed after formatting, turning 1,234.50 into 1234.50, so
            ' later Val reads of these boxes see the whole amount instead of stopping at the
            ' comma.
            grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", String.Empty)
            discoundtxt.Text = String.Format(DesPoint, CDbl(discoundtxt.Text))
            discoundtxt.Text = discoundtxt.Text.Replace(",", String.Empty)
            taxabletxt.Text = String.Format(DesPoint, CDbl(taxabletxt.Text))
            taxabletxt.Text = taxabletxt.Text.Replace(",", String.Empty)
            nontaxabletxt.Text = String.Format(DesPoint, CDbl(nontaxabletxt.Text))
            nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", String.Empty)
            taxtxt.Text = String.Format(DesPoint, CDbl(taxtxt.Text))
            taxtxt.Text = taxtxt.Text.Replace(",", String.Empty)
            netamt.Text = String.Format(DesPoint, CDbl(netamt.Text))
            netamt.Text = netamt.Text.Replace(",", String.Empty)
            sgst.Text = String.Format(DesPoint, CDbl(sgst.Text))
            sgst.Text = sgst.Text.Replace(",", String.Empty)
            cgst.Text = String.Format(DesPoint, CDbl(cgst.Text))
            cgst.Text = cgst.Text.Replace(",", String.Empty)
            igsttxt.Text = String.Format(DesPoint, CDbl(igsttxt.Text))
            igsttxt.Text = igsttxt.Text.Replace(",", String.Empty)
            cesstxt.Text = String.Format(DesPoint, CDbl(cesstxt.Text))
            cesstxt.Text = cesstxt.Text.Replace(",", String.Empty)
            totalgst.Text = String.Format(DesPoint, CDbl(totalgst.Text))
            totalgst.Text = totalgst.Text.Replace(",", String.Empty)
            ' Quantity is formatted with the same decimal pattern as the money amounts.
            qtytxt.Text = String.Format(DesPoint, CDbl(qtytxt.Text))
            qtytxt.Text = qtytxt.Text.Replace(",", String.Empty)
            ProfitTxt.Text = String.Format(DesPoint, CDbl(ProfitTxt.Text))
            ProfitTxt.Text = ProfitTxt.Text.Replace(",", String.Empty)
            ' The column button's handler is called with this click's sender and arguments, once
            ' the grid and the totals are final.
            ColumnsBtn_Click(sender, e)
            ' The VAT-inclusive profit handler is called only while that button reads Enable, so
            ' the button's current caption decides whether this extra step runs for each report.
            If ProfInclVATBtn.Text = "Enable" Then
                ProfInclVATBtn_Click(sender, e)
            End If
            ' The cursor is reset on every path that got past the permission check, including the
            ' same-branch path where the wait cursor was never set.
            Me.Cursor = Cursors.Default
        End If
    End Sub

End Class
