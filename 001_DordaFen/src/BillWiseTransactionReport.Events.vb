' Builds a bill-wise report for one voucher type. The report button checks the user's view
' permission, loads transactions for a date range, narrows them in memory with a row filter built
' from the form's combos, sums the amount columns into totals and hides columns according to a
' saved layout. Other handlers open the selected voucher in the transaction form when it belongs
' to the current branch, or switch from the grid to an RDLC report viewer for a chosen template. A
' label blinks until a template is picked. Every data step reads its connection string from
' Form1.DTConText at the time it runs, and the column layout step needs the grid filled first, so
' the report button calls it last.
Partial Class BillWiseTransactionReport

    ''' <summary>
    ''' The permission key is the voucher name plus " Report", so choosing "Sales" looks up the
    ''' permission row for "Sales Report". Only the exact value "Block" stops the report; any other
    ''' value, or no row at all, lets it run.
    ''' </summary>
    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        pvtittle.Text = VoucherCmb.Text + " Report"
        pvtittle.Visible = True
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = System.Data.CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.Parameters.AddWithValue("@PVoucher", pvtittle.Text)
        cmd21.ExecuteNonQuery()
        Dim reader As SqlClient.SqlDataReader = cmd21.ExecuteReader()
        ' Cleared before reading so a user with no permission row reads as empty rather than
        ' "Block" and is let through, and a value from an earlier run never lingers.
        ViewTxt.Text = ""
        If reader.Read() Then
            ViewTxt.Text = reader(0).ToString()
        End If
        con21.Close()
        If ViewTxt.Text = "Block" Then
            MsgBox("User permission denied.", MsgBoxStyle.OkOnly, Nothing)
        Else
            TransactionSingleTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionSingleTBLDataGridView.Dock = DockStyle.Fill
            Panel12.Visible = True
            Panel3.Visible = False
            Panel9.Visible = True
            ' A stock transfer needs two different branches, so when ComboBox1 and ComboBox4 hold
            ' the same text nothing is loaded and only the message is shown.
            If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then
                MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly, Nothing)
            Else
                Cursor = Cursors.WaitCursor
                generatedatpicker.Value = Now
                reportgeneratedtime.Value = Now
                pvtittle.Text = VoucherCmb.Text + " Report"
                Text = VoucherCmb.Text + " Report Bill Wise"
                pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
                ' Quotes in the branch name are doubled so the filter expression stays valid. For
                ' example, the text A'B becomes 'A''B' inside the filter.
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ' Writes the heading texts into the current row of the branch-filtered title table
                ' and saves it, so the report can read them back. This needs at least one title
                ' row for the chosen branch; otherwise CurrentRow is Nothing and these lines fail.
                ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
                ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
                ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
                Validate()
                ReportTittleBindingSource.EndEdit()
                ReportTittleTableAdapter.Update(DordaFenDBDataSet)
                TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The server fill narrows only by voucher name and date range. Branch, status,
                ' payment mode, user, party and employee are applied afterwards, in memory, by the
                ' binding source filter.
                TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(DordaFenDBDataSet.TransactionSingleTBL, VoucherCmb.Text, CStr(DateTimePicker1.Value), CStr(DateTimePicker2.Value))
                CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
                CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ' There are four filter variants: with or without the branch (set by the
                ' all-branch box), and with or without an exact status match. Payment mode, user
                ' and party use LIKE with a leading % only, so they match values ending in the
                ' typed text. Employee has % on both sides and matches the text anywhere. An empty
                ' combo gives the pattern '%', which matches any text.
                If Not allbranchcheck.Checked Then
                    If StatusCombo.Text = "" Then
                        TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
                If allbranchcheck.Checked Then
                    If StatusCombo.Text = "" Then
                        TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'and MSDate <='" + DateTimePicker2.Text + "'and MSVoucherName ='" + VoucherCmb.Text + "'and MSModeOfPayment Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MSProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MSUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MSParyt Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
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
                ' Each total starts as the string "0" and adds one grid column, row by row. With a
                ' numeric cell, String plus number adds rather than joins, so "0" + 120.5 gives
                ' 120.5, then + 30 gives 150.5, stored back as text. An empty grid leaves "0". The
                ' column indices must match the grid's column order.
                Dim grandTotalSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    grandTotalSum = CStr(grandTotalSum + TransactionSingleTBLDataGridView.Rows(index).Cells(13).Value)
                Next
                grandtotaltxt.Text = grandTotalSum
                Dim discountSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    discountSum = CStr(discountSum + TransactionSingleTBLDataGridView.Rows(index).Cells(14).Value)
                Next
                discoundtxt.Text = discountSum
                Dim taxableSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    taxableSum = CStr(taxableSum + TransactionSingleTBLDataGridView.Rows(index).Cells(15).Value)
                Next
                taxabletxt.Text = taxableSum
                Dim nonTaxableSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    nonTaxableSum = CStr(nonTaxableSum + TransactionSingleTBLDataGridView.Rows(index).Cells(16).Value)
                Next
                nontaxabletxt.Text = nonTaxableSum
                Dim taxSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    taxSum = CStr(taxSum + TransactionSingleTBLDataGridView.Rows(index).Cells(17).Value)
                Next
                taxtxt.Text = taxSum
                Dim netSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    netSum = CStr(netSum + TransactionSingleTBLDataGridView.Rows(index).Cells(18).Value)
                Next
                netamt.Text = netSum
                Dim cashSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    cashSum = CStr(cashSum + TransactionSingleTBLDataGridView.Rows(index).Cells(21).Value)
                Next
                cashamt.Text = cashSum
                Dim bankSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    bankSum = CStr(bankSum + TransactionSingleTBLDataGridView.Rows(index).Cells(23).Value)
                Next
                bankamt.Text = bankSum
                Dim creditSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    creditSum = CStr(creditSum + TransactionSingleTBLDataGridView.Rows(index).Cells(25).Value)
                Next
                creditamt.Text = creditSum
                Dim extraAccountSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    extraAccountSum = CStr(extraAccountSum + TransactionSingleTBLDataGridView.Rows(index).Cells(28).Value)
                Next
                extraaccamt.Text = extraAccountSum
                Dim sgstSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    sgstSum = CStr(sgstSum + TransactionSingleTBLDataGridView.Rows(index).Cells(32).Value)
                Next
                sgst.Text = sgstSum
                Dim cgstSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    cgstSum = CStr(cgstSum + TransactionSingleTBLDataGridView.Rows(index).Cells(33).Value)
                Next
                cgst.Text = cgstSum
                Dim igstSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    igstSum = CStr(igstSum + TransactionSingleTBLDataGridView.Rows(index).Cells(34).Value)
                Next
                igsttxt.Text = igstSum
                Dim cessSum As String = "0"
                For index As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    cessSum = CStr(cessSum + TransactionSingleTBLDataGridView.Rows(index).Cells(35).Value)
                Next
                cesstxt.Text = cessSum
                ' The four tax texts are summed with Val while they are still plain numbers,
                ' before the formatting below can put group separators into them.
                totalgst.Text = CStr(Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text))
                ' The decimal-places setting is used as a .NET numeric format, so with "N2" the
                ' amount 1250 becomes "1,250.00". CDbl needs each text to be numeric, and every
                ' sum provides that by starting from "0".
                Dim DesVal = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
                grandtotaltxt.Text = String.Format(DesVal, CDbl(grandtotaltxt.Text))
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(", ", String.Empty)
                discoundtxt.Text = String.Format(DesVal, CDbl(discoundtxt.Text))
                discoundtxt.Text = discoundtxt.Text.Replace(", ", String.Empty)
                taxabletxt.Text = String.Format(DesVal, CDbl(taxabletxt.Text))
                taxabletxt.Text = taxabletxt.Text.Replace(", ", String.Empty)
                nontaxabletxt.Text = String.Format(DesVal, CDbl(nontaxabletxt.Text))
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(", ", String.Empty)
                taxtxt.Text = String.Format(DesVal, CDbl(taxtxt.Text))
                taxtxt.Text = taxtxt.Text.Replace(", ", String.Empty)
                netamt.Text = String.Format(DesVal, CDbl(netamt.Text))
                netamt.Text = netamt.Text.Replace(", ", String.Empty)
                cashamt.Text = String.Format(DesVal, CDbl(cashamt.Text))
                cashamt.Text = cashamt.Text.Replace(", ", String.Empty)
                bankamt.Text = String.Format(DesVal, CDbl(bankamt.Text))
                bankamt.Text = bankamt.Text.Replace(", ", String.Empty)
                creditamt.Text = String.Format(DesVal, CDbl(creditamt.Text))
                creditamt.Text = creditamt.Text.Replace(", ", String.Empty)
                extraaccamt.Text = String.Format(DesVal, CDbl(extraaccamt.Text))
                extraaccamt.Text = extraaccamt.Text.Replace(", ", String.Empty)
                sgst.Text = String.Format(DesVal, CDbl(sgst.Text))
                sgst.Text = sgst.Text.Replace(", ", String.Empty)
                cgst.Text = String.Format(DesVal, CDbl(cgst.Text))
                cgst.Text = cgst.Text.Replace(", ", String.Empty)
                igsttxt.Text = String.Format(DesVal, CDbl(igsttxt.Text))
                igsttxt.Text = igsttxt.Text.Replace(", ", String.Empty)
                cesstxt.Text = String.Format(DesVal, CDbl(cesstxt.Text))
                cesstxt.Text = cesstxt.Text.Replace(", ", String.Empty)
                totalgst.Text = String.Format(DesVal, CDbl(totalgst.Text))
                totalgst.Text = totalgst.Text.Replace(", ", String.Empty)
                ' Column visibility is applied last, after the fill, so every column of the
                ' freshly loaded grid gets its saved show or hide setting.
                ColumnsBtn_Click(sender, e)
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected voucher in the transaction form only when the report branch is the user's
    ''' current branch. The voucher number comes from column 5. This form is minimized first, and
    ''' the title and number are set after Show.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As System.EventArgs) Handles Button8.Click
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
    End Sub

    ''' <summary>
    ''' Places the column-settings form over this one, with the same height and position and the
    ''' width of the layout panel.
    ''' </summary>
    Private Sub ColumnBtn_Click(sender As Object, e As System.EventArgs) Handles ColumnBtn.Click
        BillWiseTransactionShow.Height = Height
        BillWiseTransactionShow.Left = Left
        BillWiseTransactionShow.Top = Top
        BillWiseTransactionShow.Width = TableLayoutPanel1.Width
        BillWiseTransactionShow.Show()
    End Sub

    ''' <summary>
    ''' Report column n is shown only when cell n of the settings grid's current row holds SHOW,
    ''' compared after trimming and upper-casing, so " show " counts. The column is hidden when
    ''' there is no current row, when the settings row has fewer cells than the report has columns,
    ''' or when the cell is Nothing or DBNull.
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
    ''' This tool strip fill uses the boxes' own texts and keeps whatever connection string the
    ''' adapter already holds.
    ''' </summary>
    Private Sub FillByMSVoucherNameDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherNameDateRangeToolStripButton.Click
        Try
            TransactionSingleTBLTableAdapter.FillByMSVoucherNameDateRange(DordaFenDBDataSet.TransactionSingleTBL, MSVoucherNameToolStripTextBox.Text, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint
    End Sub

    ''' <summary>
    ''' The chosen template name is written as the only line of TransactionBillRpt.dll in the
    ''' application folder. The file is deleted first because the writer is opened in append mode.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As System.EventArgs) Handles PrintBtn.Click
        Dim directoryPath As String = My.Application.Info.DirectoryPath
        Dim templateFile As String = directoryPath + "\TransactionBillRpt.dll"
        If System.IO.File.Exists(templateFile) Then
            System.IO.File.Delete(templateFile)
        End If
        Dim streamWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(templateFile, True)
        streamWriter.WriteLine(pvtemplatescmb.Text)
        streamWriter.Close()
        Panel9.Visible = False
        Panel3.Visible = True
        Panel12.Visible = False
        TransactionSingleTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' The report file is the template name plus .rdlc inside Templates\Reports\MainBill under
        ' the application folder. For example, a template named Standard loads Standard.rdlc.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Blinks Label1 by flipping its visibility on each tick.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As System.EventArgs) Handles Timer2.Tick
        If Label1.Visible Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick
    End Sub

    ''' <summary>
    ''' Works the same way as Button8, but refuses while the transaction form is already visible, so
    ''' a voucher that is already open is not replaced.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles TransactionSingleTBLDataGridView.DoubleClick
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
    ''' Hiding the branch combo changes only the transaction filter, which then leaves out MSBranch.
    ''' The company and title filters still use ComboBox1's text.
    ''' </summary>
    Private Sub allbranchcheck_CheckedChanged(sender As Object, e As EventArgs) Handles allbranchcheck.CheckedChanged
        If allbranchcheck.Checked Then
            ComboBox1.Visible = False
        Else
            ComboBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Picking any non-empty template stops the blinking prompt and hides its label.
    ''' </summary>
    Private Sub pvtemplatescmb_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles pvtemplatescmb.SelectedIndexChanged
        If pvtemplatescmb.Text <> "" Then
            Timer2.Enabled = False
            Label1.Visible = False
        End If
    End Sub

End Class
