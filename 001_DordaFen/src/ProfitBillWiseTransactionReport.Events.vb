' Builds a bill-wise profit report for one voucher type. Button111 checks the user's "Sales Profit
' Analysis" permission and writes the heading texts into the branch's ReportTittle row. It then
' loads TransactionSingleTBL for the voucher and date range, narrows it with a binding-source
' filter built from the form's combos, and totals a set of grid columns into the summary boxes.
' ColumnsBtn_Click runs at the end of each report and sets column visibility from the current row
' of CLTraSingleRptDataGridView. PrintBtn swaps the grid for ReportViewer1 with the chosen .rdlc
' template. Button8 and a grid double-click open the current voucher in MainTransaction2, but only
' for the branch shown in MdiMainFrm.branchlbl.
Partial Class ProfitBillWiseTransactionReport

    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        ' The title is set before the permission check, so it changes even when the report is
        ' refused.
        pvtittle.Text = VoucherCmb.Text + " Profit Analysis"
        pvtittle.Visible = True
        con21.ConnectionString = Form1.DTConText.Text
        ' Open is only called on a closed connection, so one left open by an earlier run is closed
        ' first.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        ' Reads the PView setting for the logged-in user on the "Sales Profit Analysis" voucher.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim reader As SqlClient.SqlDataReader = cmd21.ExecuteReader()
        ' With no matching row, ViewTxt keeps whatever text it already had, so the earlier result
        ' still decides the check below.
        If reader.Read() Then
            ViewTxt.Text = reader(0).ToString()
        End If
        con21.Close()
        ' Only the exact text "Block" refuses the report; any other value, including an empty one,
        ' lets it run.
        If ViewTxt.Text = "Block" Then
            MsgBox("User permission denied.", MsgBoxStyle.OkOnly)
        ElseIf (VoucherCmb.Text = "Stock Transfer") And (ComboBox1.Text = ComboBox4.Text) Then
            MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly)
        Else
            ' The wait cursor is reset to the default only at the end of this branch.
            Cursor = Cursors.WaitCursor
            ' Both pickers take the current moment so that their display texts can be joined into
            ' the "Report Generated At" line.
            generatedatpicker.Value = DateTime.Now
            reportgeneratedtime.Value = DateTime.Now
            pvtittle.Text = VoucherCmb.Text + " Profit Analysis"
            Text = VoucherCmb.Text + " Report Bill Wise"
            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
            ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
            ' The ReportTittle and CompanyTBL rows are always chosen by ComboBox1, even when
            ' allbranchcheck is checked and that combo is hidden.
            ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
            ' Cells 2 to 4 of the branch's current ReportTittle row get the title, date range and
            ' generation time. This needs the filter to leave a current row. Validate and EndEdit
            ' commit the edit before Update writes it to the database.
            ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
            ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
            ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
            Validate()
            ReportTittleBindingSource.EndEdit()
            ReportTittleTableAdapter.Update(DordaFenDBDataSet)
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Loads the rows for the voucher name and date range, passing the picker values as
            ' strings. The binding-source filter below then narrows this loaded set.
            TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(DordaFenDBDataSet.TransactionSingleTBL, VoucherCmb.Text, CStr(DateTimePicker1.Value), CStr(DateTimePicker2.Value))
            CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
            CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
            ' Four filter shapes come from two choices. An unchecked allbranchcheck adds the
            ' MSBranch condition, and a non-empty StatusCombo adds an exact MSProcessStatus
            ' condition.
            If Not allbranchcheck.Checked Then
                If StatusCombo.Text = "" Then
                    ' Mode of payment, user and party use Like with a leading % only, so they
                    ' match values that end with the text. For example, "Cash" matches "Cash" and
                    ' "Petty Cash" but not "Cash Card". Employee uses % on both sides and matches
                    ' the text anywhere. An empty combo matches every non-null value.
                    TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                End If
            End If
            If allbranchcheck.Checked Then
                If StatusCombo.Text = "" Then
                    ' Same as the filters above, without the MSBranch condition, so every loaded
                    ' branch is included.
                    TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                Else
                    TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                End If
            End If
            ' Shows the grid view of the report. PrintBtn_Click later swaps these panels back to
            ' show the ReportViewer.
            TransactionSingleTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionSingleTBLDataGridView.Dock = DockStyle.Fill
            Panel12.Visible = True
            Panel3.Visible = False
            Panel9.Visible = True
            Panel6.Visible = True
            logopnl.Visible = False
            pvdatebetween.Visible = True
            pvrptgenat.Visible = True
            ' Each total runs over every row the grid now shows, which after the filter are the
            ' matching transactions only. The running value is kept as text and is parsed again by
            ' CDbl when it is formatted below.
            Dim grandTotalSum As String = "0"
            ' RowCount - 1 is the last row index. With no rows the loop body never runs and the
            ' total stays "0".
            Dim grandTotalLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim index As Integer = 0
            While index <= grandTotalLast
                grandTotalSum = CStr(grandTotalSum + TransactionSingleTBLDataGridView.Rows(index).Cells(13).Value)
                index += 1
            End While
            grandtotaltxt.Text = grandTotalSum
            ' The loops below repeat the same pattern, one per summary box, each reading a fixed
            ' cell index: 14, 15, 16, 17, 18, 21, 23, 25, 28, 32, 33, 34 and 35.
            Dim discountSum As String = "0"
            Dim discountLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim discountRow As Integer = 0
            While discountRow <= discountLast
                discountSum = CStr(discountSum + TransactionSingleTBLDataGridView.Rows(discountRow).Cells(14).Value)
                discountRow += 1
            End While
            discoundtxt.Text = discountSum
            Dim taxableSum As String = "0"
            Dim taxableLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim taxableRow As Integer = 0
            While taxableRow <= taxableLast
                taxableSum = CStr(taxableSum + TransactionSingleTBLDataGridView.Rows(taxableRow).Cells(15).Value)
                taxableRow += 1
            End While
            taxabletxt.Text = taxableSum
            Dim nonTaxableSum As String = "0"
            Dim nonTaxableLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim nonTaxableRow As Integer = 0
            While nonTaxableRow <= nonTaxableLast
                nonTaxableSum = CStr(nonTaxableSum + TransactionSingleTBLDataGridView.Rows(nonTaxableRow).Cells(16).Value)
                nonTaxableRow += 1
            End While
            nontaxabletxt.Text = nonTaxableSum
            Dim taxSum As String = "0"
            Dim taxLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim taxRow As Integer = 0
            While taxRow <= taxLast
                taxSum = CStr(taxSum + TransactionSingleTBLDataGridView.Rows(taxRow).Cells(17).Value)
                taxRow += 1
            End While
            taxtxt.Text = taxSum
            Dim netSum As String = "0"
            Dim netLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim netRow As Integer = 0
            While netRow <= netLast
                netSum = CStr(netSum + TransactionSingleTBLDataGridView.Rows(netRow).Cells(18).Value)
                netRow += 1
            End While
            netamt.Text = netSum
            Dim cashSum As String = "0"
            Dim cashLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim cashRow As Integer = 0
            While cashRow <= cashLast
                cashSum = CStr(cashSum + TransactionSingleTBLDataGridView.Rows(cashRow).Cells(21).Value)
                cashRow += 1
            End While
            cashamt.Text = cashSum
            Dim bankSum As String = "0"
            Dim bankLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim bankRow As Integer = 0
            While bankRow <= bankLast
                bankSum = CStr(bankSum + TransactionSingleTBLDataGridView.Rows(bankRow).Cells(23).Value)
                bankRow += 1
            End While
            bankamt.Text = bankSum
            Dim creditSum As String = "0"
            Dim creditLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim creditRow As Integer = 0
            While creditRow <= creditLast
                creditSum = CStr(creditSum + TransactionSingleTBLDataGridView.Rows(creditRow).Cells(25).Value)
                creditRow += 1
            End While
            creditamt.Text = creditSum
            Dim extraSum As String = "0"
            Dim extraLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim extraRow As Integer = 0
            While extraRow <= extraLast
                extraSum = CStr(extraSum + TransactionSingleTBLDataGridView.Rows(extraRow).Cells(28).Value)
                extraRow += 1
            End While
            extraaccamt.Text = extraSum
            Dim sgstSum As String = "0"
            Dim sgstLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim sgstRow As Integer = 0
            While sgstRow <= sgstLast
                sgstSum = CStr(sgstSum + TransactionSingleTBLDataGridView.Rows(sgstRow).Cells(32).Value)
                sgstRow += 1
            End While
            sgst.Text = sgstSum
            Dim cgstSum As String = "0"
            Dim cgstLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim cgstRow As Integer = 0
            While cgstRow <= cgstLast
                cgstSum = CStr(cgstSum + TransactionSingleTBLDataGridView.Rows(cgstRow).Cells(33).Value)
                cgstRow += 1
            End While
            cgst.Text = cgstSum
            Dim igstSum As String = "0"
            Dim igstLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim igstRow As Integer = 0
            While igstRow <= igstLast
                igstSum = CStr(igstSum + TransactionSingleTBLDataGridView.Rows(igstRow).Cells(34).Value)
                igstRow += 1
            End While
            igsttxt.Text = igstSum
            Dim cessSum As String = "0"
            Dim cessLast As Integer = TransactionSingleTBLDataGridView.RowCount - 1
            Dim cessRow As Integer = 0
            While cessRow <= cessLast
                cessSum = CStr(cessSum + TransactionSingleTBLDataGridView.Rows(cessRow).Cells(35).Value)
                cessRow += 1
            End While
            cesstxt.Text = cessSum
            Dim profitSum As String = "0"
            ' Profit comes from cell 40 of each row.
            For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                profitSum = CStr(profitSum + TransactionSingleTBLDataGridView.Rows(i).Cells(40).Value)
            Next
            ProfitLBL.Text = profitSum
            ' Total GST is computed while the four texts are still unformatted, because Val stops
            ' at the first character it cannot read. For example, Val("1,250.00") gives 1.
            totalgst.Text = CStr(Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text))
            ' The format text comes from ComDesimalPlsTextBox. For example, "0.00" gives
            ' "{0:0.00}", which turns 1234.5 into "1234.50".
            Dim amountFormat As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            grandtotaltxt.Text = String.Format(amountFormat, CDbl(grandtotaltxt.Text))
            ' Each Replace removes only a comma followed by a space, not a comma on its own.
            grandtotaltxt.Text = grandtotaltxt.Text.Replace(", ", String.Empty)
            discoundtxt.Text = String.Format(amountFormat, CDbl(discoundtxt.Text))
            discoundtxt.Text = discoundtxt.Text.Replace(", ", String.Empty)
            taxabletxt.Text = String.Format(amountFormat, CDbl(taxabletxt.Text))
            taxabletxt.Text = taxabletxt.Text.Replace(", ", String.Empty)
            nontaxabletxt.Text = String.Format(amountFormat, CDbl(nontaxabletxt.Text))
            nontaxabletxt.Text = nontaxabletxt.Text.Replace(", ", String.Empty)
            taxtxt.Text = String.Format(amountFormat, CDbl(taxtxt.Text))
            taxtxt.Text = taxtxt.Text.Replace(", ", String.Empty)
            netamt.Text = String.Format(amountFormat, CDbl(netamt.Text))
            netamt.Text = netamt.Text.Replace(", ", String.Empty)
            cashamt.Text = String.Format(amountFormat, CDbl(cashamt.Text))
            cashamt.Text = cashamt.Text.Replace(", ", String.Empty)
            bankamt.Text = String.Format(amountFormat, CDbl(bankamt.Text))
            bankamt.Text = bankamt.Text.Replace(", ", String.Empty)
            creditamt.Text = String.Format(amountFormat, CDbl(creditamt.Text))
            creditamt.Text = creditamt.Text.Replace(", ", String.Empty)
            extraaccamt.Text = String.Format(amountFormat, CDbl(extraaccamt.Text))
            extraaccamt.Text = extraaccamt.Text.Replace(", ", String.Empty)
            sgst.Text = String.Format(amountFormat, CDbl(sgst.Text))
            sgst.Text = sgst.Text.Replace(", ", String.Empty)
            cgst.Text = String.Format(amountFormat, CDbl(cgst.Text))
            cgst.Text = cgst.Text.Replace(", ", String.Empty)
            igsttxt.Text = String.Format(amountFormat, CDbl(igsttxt.Text))
            igsttxt.Text = igsttxt.Text.Replace(", ", String.Empty)
            cesstxt.Text = String.Format(amountFormat, CDbl(cesstxt.Text))
            cesstxt.Text = cesstxt.Text.Replace(", ", String.Empty)
            totalgst.Text = String.Format(amountFormat, CDbl(totalgst.Text))
            totalgst.Text = totalgst.Text.Replace(", ", String.Empty)
            ProfitLBL.Text = String.Format(amountFormat, CDbl(ProfitLBL.Text))
            ProfitLBL.Text = ProfitLBL.Text.Replace(", ", String.Empty)
            ' Column visibility is applied after the data and totals are in place, so each new
            ' report shows the configured columns.
            ColumnsBtn_Click(sender, e)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As System.EventArgs) Handles Button8.Click
        ' Vouchers open only when the report's branch equals the logged-in branch in
        ' MdiMainFrm.branchlbl.
        If ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
            If TransactionSingleTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' The report is minimized, and the voucher form is sized 75 by 125 pixels smaller than
            ' the MDI parent.
            MyBase.WindowState = FormWindowState.Minimized
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The texts are set after Show, so they are in place once the form has loaded. The
            ' voucher name goes into TittleHead and cell 5 of the current row into TempVcno.
            MainTransaction2.TittleHead.Text = VoucherCmb.Text
            MainTransaction2.TempVcno.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value)
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If
    End Sub

    ''' <summary>
    ''' Opens BillWiseTransactionShow lined up with this form. It has the same top, left and height,
    ''' and the width of TableLayoutPanel1.
    ''' </summary>
    Private Sub ColumnBtn_Click(sender As Object, e As System.EventArgs) Handles ColumnBtn.Click
        BillWiseTransactionShow.Height = Height
        BillWiseTransactionShow.Left = Left
        BillWiseTransactionShow.Top = Top
        BillWiseTransactionShow.Width = TableLayoutPanel1.Width
        BillWiseTransactionShow.Show()
    End Sub

    ''' <summary>
    ''' Column i of the report grid is shown only when cell i of CLTraSingleRptDataGridView's
    ''' current row reads "SHOW", with case and surrounding spaces ignored. So " show " shows a
    ''' column and "Hide" hides it. With no settings row, a null or DBNull value, or fewer settings
    ''' cells than columns, the extra columns are hidden. For example, 40 cells against 42 columns
    ''' hides columns 40 and 41.
    ''' </summary>
    Private Sub ColumnsBtn_Click(sender As Object, e As System.EventArgs) Handles ColumnsBtn.Click
        Dim lastColumn As Integer = TransactionSingleTBLDataGridView.Columns.Count - 1
        Dim column As Integer = 0
        While True
            If column <= lastColumn Then
                Dim setting As Object = Nothing
                If CLTraSingleRptDataGridView.CurrentRow IsNot Nothing Then
                    If column < CLTraSingleRptDataGridView.CurrentRow.Cells.Count Then
                        setting = CLTraSingleRptDataGridView.CurrentRow.Cells(column).Value
                    End If
                End If
                Dim shown As Boolean = False
                If setting IsNot Nothing AndAlso Not IsDBNull(setting) Then
                    If setting.ToString().Trim().ToUpper() = "SHOW" Then
                        shown = True
                    End If
                End If
                TransactionSingleTBLDataGridView.Columns(column).Visible = shown
                column += 1
                Continue While
            End If
            Exit While
        End While
    End Sub

    ''' <summary>
    ''' Fills from the toolstrip boxes and shows any error in a message box instead of letting it
    ''' propagate.
    ''' </summary>
    Private Sub FillByMSVoucherNameDateRangeToolStripButton_Click(sender As Object, e As System.EventArgs) Handles FillByMSVoucherNameDateRangeToolStripButton.Click
        Try
            TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(DordaFenDBDataSet.TransactionSingleTBL, MSVoucherNameToolStripTextBox.Text, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint
    End Sub

    Private Sub Panel9_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As System.EventArgs) Handles PrintBtn.Click
        Dim directoryPath As String = My.Application.Info.DirectoryPath
        ' The chosen template name is stored as the only line of SaleProfitBill.dll next to the
        ' executable.
        Dim templateFile As String = directoryPath + "\SaleProfitBill.dll"
        If System.IO.File.Exists(templateFile) Then
            ' The file is deleted first because the writer opens it in append mode. Without the
            ' delete, each print would add another line.
            System.IO.File.Delete(templateFile)
        End If
        Dim streamWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(templateFile, True)
        streamWriter.WriteLine(pvtemplatescmb.Text)
        streamWriter.Close()
        ' Swaps the grid view for the report view, the reverse of the panel settings in
        ' Button111_Click.
        Panel9.Visible = False
        Panel3.Visible = True
        Panel12.Visible = False
        TransactionSingleTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' The template is loaded from Templates\Reports\SaleProfitBill under the application
        ' folder, as the combo text plus ".rdlc".
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\SaleProfitBill\" + pvtemplatescmb.Text + ".rdlc"
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Each tick flips Label1, which makes it blink while the timer is on.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As System.EventArgs) Handles Timer2.Tick
        If Label1.Visible Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As System.EventArgs) Handles ToExcel.Click
        ' Passes the grid with its current filter and the column visibility set by
        ' ColumnsBtn_Click.
        ExportVisibleColumnsToExcel(TransactionSingleTBLDataGridView)
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick
    End Sub

    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
        ' Same as Button8_Click, but refused while MainTransaction2 is already visible, so an open
        ' voucher is not replaced.
        If MainTransaction2.Visible Then
            MsgBox("Please close transaction voucher.")
        Else
            If ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
                If TransactionSingleTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
                MyBase.WindowState = FormWindowState.Minimized
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = VoucherCmb.Text
                MainTransaction2.TempVcno.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value)
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the branch combo while the report covers all branches. Its text still selects the
    ''' heading and company rows in Button111_Click.
    ''' </summary>
    Private Sub allbranchcheck_CheckedChanged(sender As Object, e As EventArgs) Handles allbranchcheck.CheckedChanged
        If allbranchcheck.Checked Then
            ComboBox1.Visible = False
        Else
            ComboBox1.Visible = True
        End If
    End Sub

    Private Sub pvtemplatescmb_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles pvtemplatescmb.SelectedIndexChanged
        ' Choosing a template stops the blinking and hides Label1. An empty selection leaves the
        ' blinking as it is.
        If pvtemplatescmb.Text <> "" Then
            Timer2.Enabled = False
            Label1.Visible = False
        End If
    End Sub

End Class
