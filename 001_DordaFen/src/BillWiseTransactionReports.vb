' Builds a bill-wise transaction report for the voucher type, branch and date range chosen on the
' form. The Button3 handler checks the user's view permission in UsrPrmiss, reloads the report
' title and company tables, and writes the title text back to the branch's ReportTittle row. It
' then loads the voucher's transactions for the period, narrows them with a BindingSource filter
' picked by ConditionCmb and the all-branch box, and sums fixed grid columns into the total boxes.
' The preview button swaps the grid for ReportViewer1 showing an .rdlc template, and the close
' button swaps back before it will close the form. Every adapter and the permission connection
' take their connection string from Form1.DTConText.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class BillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report in one pass: permission check, layout, branch check, title save, data
    ''' load, filter, totals, then number formatting. A permission block exits before the layout
    ''' changes. A same-branch Stock Transfer exits after the grid layout is set, so the grid stays
    ''' shown with whatever rows it held before and nothing is reloaded.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The permission key is the voucher name plus " Report", so choosing Sales looks up
        ' PVoucher "Sales Report"; UsrPrmiss rows must store the voucher in that form to match.
        pvtittle.Text = VoucherCmb.Text + " Report"
        pvtittle.Visible = True
        ' The shared con21 is closed first if an earlier use left it open, because
        ' SqlConnection.Open throws on a connection that is already open.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        With cmd21
            .CommandType = CommandType.Text
            .CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
            .Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
            .Parameters.AddWithValue("@PVoucher", pvtittle.Text)
            .ExecuteNonQuery()
        End With
        Dim readerr As SqlDataReader
        ' Only the first row the reader returns is used; any further rows for the same user and
        ' voucher are ignored.
        readerr = cmd21.ExecuteReader
        ' ViewTxt is cleared first, so when no permission row matches it is empty and the value
        ' of an earlier voucher is not used. Only the exact value "Block" stops the report; any
        ' other value lets it run.
        ViewTxt.Text = ""
        If readerr.Read Then
            ViewTxt.Text = readerr.Item(0).ToString
        End If
        con21.Close()
        If ViewTxt.Text = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        TransactionSingleTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        TransactionSingleTBLDataGridView.Dock = DockStyle.Fill
        Panel12.Visible = True
        Panel3.Visible = False
        Panel9.Visible = True
        ' The check applies only to Stock Transfer, where ComboBox1 is the sending branch and
        ' ComboBox4 the destination; other vouchers ignore ComboBox4.
        If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then
            MsgForm.MsgLabel.Text = "Error : Same Branch and destination Branch."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        ' Both pickers are set to now only so that their display Text, in each picker's own
        ' format, can be joined into the generated-at line below.
        generatedatpicker.Value = DateTime.Now
        reportgeneratedtime.Value = DateTime.Now
        pvtittle.Text = VoucherCmb.Text + " Report"
        Me.Text = VoucherCmb.Text + " Report Bill Wise"
        ' The range is shown from the pickers' display text rather than their Value, so it follows
        ' whatever format the pickers use.
        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' ReportTittle is refilled before editing, so the row changed below starts from the stored
        ' data rather than from an earlier run's in-memory edits.
        ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)


        ' Single quotes in the branch name are doubled so the filter stays a valid string literal,
        ' e.g. St. John's becomes 'St. John''s'.
        ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"

        ' Cells 2, 3 and 4 of the current row take the title, the date range and the generated-at
        ' text. This needs the branch filter to leave at least one ReportTittle row, since
        ' CurrentRow is used directly.
        ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
        ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
        ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
        ' Validate commits a pending grid edit, EndEdit pushes it into the DataSet row, and Update
        ' then writes the changed row to the database; the edit must reach the row before Update
        ' runs.
        Validate()
        ReportTittleBindingSource.EndEdit()
        ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The adapter is filled with VoucherCmb and both picker Values as parameters; the
        ' BindingSource filters below then narrow the loaded rows by branch and condition.
        TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, VoucherCmb.Text, DateTimePicker1.Value, DateTimePicker2.Value)
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' CompanyTBL and ReportTittle are both narrowed to the ComboBox1 branch, so only that
        ' branch's company and title rows are bound.
        CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"

        ' For one branch, ordinary vouchers match on MSBranch, while Stock Transfer matches on
        ' MSTransactionBranch and also on MSDestinationBranch from ComboBox4. Each condition adds
        ' one equality to voucher, branch and dates, e.g. By Party adds MSParyt from PartyCombo.
        ' No RemoveFilter runs on this path, so when ConditionCmb holds none of the listed texts,
        ' the filter left by the previous run stays in force.
        If allbranchcheck.Checked = False Then
            If ConditionCmb.Text = "Default Report" Then
                ' The empty Then branch together with the separate If below acts as an if/else:
                ' exactly one of the two filter strings is assigned for each voucher type.
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    ' MSDate is compared with the pickers' display text in quotes, so the bounds
                    ' are whatever dates that text gives inside the DataView filter.
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'"
                End If
            End If
            If ConditionCmb.Text = "By Mode Of Payment" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSModeOfPayment ='" + MOPCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSModeOfPayment ='" + MOPCmb.Text.Replace("'", "''") + "'"
                End If
            End If
            If ConditionCmb.Text = "By Party" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSParyt ='" + PartyCombo.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSParyt ='" + PartyCombo.Text.Replace("'", "''") + "'"
                End If
            End If
            If ConditionCmb.Text = "By Employee" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'"
                End If
            End If
            If ConditionCmb.Text = "By User" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSUser ='" + UserCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSUser ='" + UserCmb.Text.Replace("'", "''") + "'"
                End If
            End If
            If ConditionCmb.Text = "By Voucher Status" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSTransactionBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSDestinationBranch ='" + ComboBox4.Text.Replace("'", "''") + "'and MSProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'"
                End If
            End If

        End If

        ' With all branches checked, Stock Transfer assigns no filter. The same happens when
        ' ConditionCmb holds none of the listed texts. In both cases the BindingSource shows
        ' every row of the period.
        If allbranchcheck.Checked = True Then
            ' The earlier filter is cleared first. Each condition below keeps the voucher and date
            ' terms and drops every branch term, e.g. By User filters only on voucher, dates and
            ' MSUser.
            TransactionSingleTBLBindingSource.RemoveFilter()
            If ConditionCmb.Text = "Default Report" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
            If ConditionCmb.Text = "By Mode Of Payment" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSModeOfPayment ='" + MOPCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
            If ConditionCmb.Text = "By Party" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSParyt ='" + PartyCombo.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
            If ConditionCmb.Text = "By Employee" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSEmployee ='" + EmployeeCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
            If ConditionCmb.Text = "By User" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSUser ='" + UserCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
            If ConditionCmb.Text = "By Voucher Status" Then
                If VoucherCmb.Text = "Stock Transfer" Then
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" + VoucherCmb.Text + "'and MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSProcessStatus ='" + StatusCmb.Text.Replace("'", "''") + "'"
                End If
                If VoucherCmb.Text = "Stock Transfer" Then
                End If
            End If
        End If
        ' The layout is set again after filtering, so the grid, the totals panels and the title
        ' labels all show together for the finished report, while the logo panel is hidden.
        TransactionSingleTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        TransactionSingleTBLDataGridView.Dock = DockStyle.Fill
        Panel9.Visible = True
        Panel6.Visible = True
        logopnl.Visible = False
        pvdatebetween.Visible = True
        pvrptgenat.Visible = True
        Panel3.Visible = False
        Panel12.Visible = True
        ' Each loop walks the grid rows, which are the rows the BindingSource filter leaves
        ' visible, and adds one column by index: 13 grand total, 14 discount, 15 taxable, 16
        ' non-taxable, 17 tax, 18 net, 21 cash, 23 bank, 25 credit, 28 extra, 32 SGST, 33 CGST, 34
        ' IGST and 35 cess. The indices follow the grid's column order, so moving a column changes
        ' what is summed.
        Dim grandTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            grandTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(13).Value
        Next
        grandtotaltxt.Text = grandTotal
        Dim discountTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            discountTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(14).Value
        Next
        discoundtxt.Text = discountTotal
        Dim taxableTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            taxableTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(15).Value
        Next
        taxabletxt.Text = taxableTotal
        Dim nonTaxableTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            nonTaxableTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(16).Value
        Next
        nontaxabletxt.Text = nonTaxableTotal
        Dim taxTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            taxTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(17).Value
        Next
        taxtxt.Text = taxTotal
        Dim netTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            netTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(18).Value
        Next
        netamt.Text = netTotal
        Dim cashTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            cashTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(21).Value 'cash
        Next
        cashamt.Text = cashTotal
        Dim bankTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            bankTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(23).Value
        Next
        bankamt.Text = bankTotal
        Dim creditTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            creditTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(25).Value 'credit
        Next
        creditamt.Text = creditTotal
        Dim extraTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            extraTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(28).Value 'extra 
        Next
        extraaccamt.Text = extraTotal
        Dim sgstTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            sgstTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(32).Value
        Next
        sgst.Text = sgstTotal
        Dim cgstTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            cgstTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(33).Value
        Next
        cgst.Text = cgstTotal
        Dim igstTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            igstTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(34).Value
        Next
        igsttxt.Text = igstTotal
        Dim cessTotal As String = 0
        For n = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            cessTotal += TransactionSingleTBLDataGridView.Rows(n).Cells(35).Value
        Next
        cesstxt.Text = cessTotal
        ' totalgst adds the four raw tax totals through Val before any of them is formatted, e.g.
        ' 10 + 10 + 0 + 2 gives 22.
        totalgst.Text = Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text)

        ' The pattern is built from the decimal-places text, so if it holds N2 the pattern is
        ' {0:N2}. With that pattern 1234.5 formats as 1,234.50, and the Replace calls below then
        ' strip the group separators to give 1234.50.
        Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"


        ' CDbl reads each raw total back as a number before formatting, so every box must hold a
        ' numeric string at this point.
        grandtotaltxt.Text = String.Format(formatString, CDbl(grandtotaltxt.Text))
        grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", String.Empty)

        discoundtxt.Text = String.Format(formatString, CDbl(discoundtxt.Text))
        discoundtxt.Text = discoundtxt.Text.Replace(",", String.Empty)

        taxabletxt.Text = String.Format(formatString, CDbl(taxabletxt.Text))
        taxabletxt.Text = taxabletxt.Text.Replace(",", String.Empty)

        nontaxabletxt.Text = String.Format(formatString, CDbl(nontaxabletxt.Text))
        nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", String.Empty)

        taxtxt.Text = String.Format(formatString, CDbl(taxtxt.Text))
        taxtxt.Text = taxtxt.Text.Replace(",", String.Empty)

        netamt.Text = String.Format(formatString, CDbl(netamt.Text))
        netamt.Text = netamt.Text.Replace(",", String.Empty)

        cashamt.Text = String.Format(formatString, CDbl(cashamt.Text))
        cashamt.Text = cashamt.Text.Replace(",", String.Empty)

        bankamt.Text = String.Format(formatString, CDbl(bankamt.Text))
        bankamt.Text = bankamt.Text.Replace(",", String.Empty)

        creditamt.Text = String.Format(formatString, CDbl(creditamt.Text))
        creditamt.Text = creditamt.Text.Replace(",", String.Empty)

        extraaccamt.Text = String.Format(formatString, CDbl(extraaccamt.Text))
        extraaccamt.Text = extraaccamt.Text.Replace(",", String.Empty)

        sgst.Text = String.Format(formatString, CDbl(sgst.Text))
        sgst.Text = sgst.Text.Replace(",", String.Empty)

        cgst.Text = String.Format(formatString, CDbl(cgst.Text))
        cgst.Text = cgst.Text.Replace(",", String.Empty)

        igsttxt.Text = String.Format(formatString, CDbl(igsttxt.Text))
        igsttxt.Text = igsttxt.Text.Replace(",", String.Empty)

        cesstxt.Text = String.Format(formatString, CDbl(cesstxt.Text))
        cesstxt.Text = cesstxt.Text.Replace(",", String.Empty)

        ' totalgst is formatted last, from the sum taken before the four tax boxes were rounded,
        ' so rounding in those boxes does not change it.
        totalgst.Text = String.Format(formatString, CDbl(totalgst.Text))
        totalgst.Text = totalgst.Text.Replace(",", String.Empty)

        ' The ColumnsBtn handler is called with this click's sender and arguments only after the
        ' data, filter and totals are in place.
        ColumnsBtn_Click(sender, e)
        Cursor = Cursors.Default
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Previews the chosen template. The name is written to TransactionBillRpt.dll in the
    ''' application folder, and the viewer then loads the matching .rdlc from
    ''' Templates\Reports\MainBill. An empty choice stops with a message before any file is touched.
    ''' </summary>
    Private Sub pvtemplatepreviewbtn_Click(sender As Object, e As EventArgs) Handles pvtemplatepreviewbtn.Click
        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Dim reportPath As String = My.Application.Info.DirectoryPath
        Dim mypath As String = reportPath & "\TransactionBillRpt.dll"
        Dim fp As String = mypath
        ' Deleting first means the append-mode writer starts a new file, so it ends up holding
        ' only this one template name line.
        If File.Exists(fp) Then
            File.Delete(fp)
        End If
        Dim writetext As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(mypath, True)
        writetext.WriteLine(pvtemplatescmb.Text)
        writetext.Close()
        TransactionSingleTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' The template name must match an .rdlc file name in that folder, because the path is
        ' built directly from the combo text.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' A click while the report viewer is showing only returns to the grid view and keeps the form
    ''' open. A click while the grid is showing closes the form and then clears all SqlClient
    ''' connection pools.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        If ReportViewer1.Visible = True Then
            TransactionSingleTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionSingleTBLDataGridView.Dock = DockStyle.Fill
            Panel12.Visible = True
            Panel3.Visible = False
            Panel9.Visible = True
            Exit Sub
        End If
        Close()
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pttempsettlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked
        ' ContextMenuStrip.Show(x, y) takes screen coordinates, and MousePosition is in screen
        ' coordinates, so the menu opens at the pointer.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub
End Class
