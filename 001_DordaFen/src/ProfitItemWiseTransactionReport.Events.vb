' Runs a profit analysis over item-level transactions. The generate handler checks the user's view
' permission and stamps a title row for the branch. It then loads transactions for the voucher
' type and dates, narrows them with a text row filter built from the selection combos, and totals
' fixed grid columns into summary boxes formatted with a pattern taken from MdiMainFrm. Column
' visibility comes from the current row of CLTraItmRptDataGridView and is reapplied after each
' generation. Printing swaps the grid for ReportViewer1 using an RDLC template named in
' pvtemplatescmb, which Timer2 prompts for by blinking Label1, and rows open in MainTransaction2
' only for the user's own branch.
Partial Class ProfitItemWiseTransactionReport

    ''' <summary>
    ''' Builds the whole report in one pass: permission check, title row update, data load,
    ''' filtering, totals, number formatting, then column visibility. Each step reads the grid or
    ''' boxes the previous step left behind, so the order matters.
    ''' </summary>
    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        pvtittle.Text = VoucherCmb.Text + " Profit Analysis"
        con21.ConnectionString = Form1.DTConText.Text
        ' Closes any connection left open by an earlier run so that Open below does not throw on
        ' an already open connection.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        ' The user name is passed as a parameter, and the permission row is looked up under the
        ' fixed voucher name used for this report.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim reader = cmd21.ExecuteReader()
        ' If no permission row exists, ViewTxt keeps whatever text it already held, so the check
        ' below uses that earlier value.
        If reader.Read() Then
            ViewTxt.Text = reader(0).ToString()
        End If
        con21.Close()
        ' Only the exact text Block denies access; any other value lets the report run.
        If ViewTxt.Text = "Block" Then
            MsgBox("User permission denied.", MsgBoxStyle.OkOnly)
        Else
            ' A stock transfer needs two different branches, so the run stops when the source and
            ' destination combos match.
            If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then
                MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly)
            Else
                Cursor = Cursors.WaitCursor
                generatedatpicker.Value = DateTime.Now
                reportgeneratedtime.Value = DateTime.Now
                pvtittle.Text = VoucherCmb.Text + " Profit Analysis"
                Text = VoucherCmb.Text + " Profit Analysis"
                pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
                ' Single quotes are doubled because the DataView filter syntax uses them to
                ' delimit string literals; a branch named O'Neil becomes 'O''Neil'.
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ' Writes the title, date range and timestamp into the filtered title row, which is
                ' then saved. This needs a ReportTittle row for the branch; with none, CurrentRow
                ' is Nothing.
                ReportTittleDataGridView.CurrentRow.Cells(2).Value = pvtittle.Text
                ReportTittleDataGridView.CurrentRow.Cells(3).Value = pvdatebetween.Text
                ReportTittleDataGridView.CurrentRow.Cells(4).Value = pvrptgenat.Text
                ' Validate and EndEdit push the pending cell edits into the DataSet before Update,
                ' so the new title text is written to the database.
                Validate()
                ReportTittleBindingSource.EndEdit()
                ReportTittleTableAdapter.Update(DordaFenDBDataSet)
                TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Loads transactions for the voucher type and date range, with the picker values
                ' passed as strings; the binding-source filter below then narrows these rows
                ' further.
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, CStr(DateTimePicker1.Value), CStr(DateTimePicker2.Value))
                CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
                CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ' There are four filter variants: the branch clause is dropped when all branches
                ' is checked, and the MProcessStatus clause is added only when a status is chosen.
                If allbranchcheck.Checked = False Then
                    If StatusCombo.Text = "" Then
                        ' Each LIKE pattern has only a leading %, so it matches values that end
                        ' with the combo text: ComboBox5 Cash matches Cash and PettyCash but not
                        ' Cash Sale. An empty combo leaves just %, which accepts any value. Only
                        ' MEmployee has % on both sides and so matches anywhere in the value.
                        ' Dates are compared against the picker text.
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        ' Same as the filter above, plus an exact match on MProcessStatus for the
                        ' chosen status.
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
                If allbranchcheck.Checked = True Then
                    If StatusCombo.Text = "" Then
                        ' All-branch variant: no MBranch clause, so every branch's rows for the
                        ' voucher and dates remain.
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
                ' Shows the grid view of the report and hides the report viewer that PrintBtn
                ' switches to.
                pvtittle.Visible = True
                TransactionsTBLDataGridView.Visible = True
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
                ' Each total starts as the string 0. VB's + turns that string into a Double when
                ' the cell holds a number and adds the two, and CStr stores the result back as
                ' text. For example, 0 + 2.5 gives 2.5, then 2.5 + 1 gives 3.5. The cell indices
                ' are fixed, so moving grid columns changes which values are summed.
                Dim qtySum As String = "0"
                Dim qtyRow As Integer
                For qtyRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    qtySum = CStr(qtySum + TransactionsTBLDataGridView.Rows(qtyRow).Cells(27).Value)
                Next
                qtytxt.Text = qtySum
                Dim sgstSum As String = "0"
                Dim sgstRow As Integer
                For sgstRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    sgstSum = CStr(sgstSum + TransactionsTBLDataGridView.Rows(sgstRow).Cells(35).Value)
                Next
                sgst.Text = sgstSum
                Dim cgstSum As String = "0"
                Dim cgstRow As Integer
                For cgstRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    cgstSum = CStr(cgstSum + TransactionsTBLDataGridView.Rows(cgstRow).Cells(37).Value)
                Next
                cgst.Text = cgstSum
                Dim igstSum As String = "0"
                Dim igstRow As Integer
                For igstRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    igstSum = CStr(igstSum + TransactionsTBLDataGridView.Rows(igstRow).Cells(39).Value)
                Next
                igsttxt.Text = igstSum
                Dim cessSum As String = "0"
                Dim cessRow As Integer
                For cessRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    cessSum = CStr(cessSum + TransactionsTBLDataGridView.Rows(cessRow).Cells(41).Value)
                Next
                cesstxt.Text = cessSum
                Dim grandTotalSum As String = "0"
                Dim grandTotalRow As Integer
                For grandTotalRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    grandTotalSum = CStr(grandTotalSum + TransactionsTBLDataGridView.Rows(grandTotalRow).Cells(42).Value)
                Next
                grandtotaltxt.Text = grandTotalSum
                Dim discountSum As String = "0"
                Dim discountRow As Integer
                For discountRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    discountSum = CStr(discountSum + TransactionsTBLDataGridView.Rows(discountRow).Cells(43).Value)
                Next
                discoundtxt.Text = discountSum
                Dim taxableSum As String = "0"
                Dim taxableRow As Integer
                For taxableRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    taxableSum = CStr(taxableSum + TransactionsTBLDataGridView.Rows(taxableRow).Cells(44).Value)
                Next
                taxabletxt.Text = taxableSum
                Dim taxSum As String = "0"
                Dim taxRow As Integer
                For taxRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    taxSum = CStr(taxSum + TransactionsTBLDataGridView.Rows(taxRow).Cells(45).Value)
                Next
                taxtxt.Text = taxSum
                Dim netSum As String = "0"
                Dim netRow As Integer
                For netRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    netSum = CStr(netSum + TransactionsTBLDataGridView.Rows(netRow).Cells(46).Value)
                Next
                netamt.Text = netSum
                Dim profitSum As String = "0"
                Dim profitRow As Integer
                For profitRow = 0 To TransactionsTBLDataGridView.RowCount - 1
                    profitSum = CStr(profitSum + TransactionsTBLDataGridView.Rows(profitRow).Cells(51).Value)
                Next
                ProfitTxt.Text = profitSum
                Dim nonTaxableSum As String = "0"
                For nonTaxableRow As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    nonTaxableSum = CStr(nonTaxableSum + TransactionsTBLDataGridView.Rows(nonTaxableRow).Cells(53).Value)
                Next
                nontaxabletxt.Text = nonTaxableSum
                ' The GST total is taken before the boxes are formatted. Val stops at the first
                ' comma, so a grouped value such as 1,234.00 would be read as 1.
                totalgst.Text = CStr(Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text))
                ' The composite format pattern is built from the text in
                ' MdiMainFrm.ComDesimalPlsTextBox. For example, with 0.00 the pattern is {0:0.00}
                ' and 1234.5 becomes 1234.50. Each box is parsed with CDbl before formatting, so
                ' it must hold numeric text at this point.
                Dim numberFormat As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
                grandtotaltxt.Text = String.Format(numberFormat, CDbl(grandtotaltxt.Text))
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(", ", String.Empty)
                discoundtxt.Text = String.Format(numberFormat, CDbl(discoundtxt.Text))
                discoundtxt.Text = discoundtxt.Text.Replace(", ", String.Empty)
                taxabletxt.Text = String.Format(numberFormat, CDbl(taxabletxt.Text))
                taxabletxt.Text = taxabletxt.Text.Replace(", ", String.Empty)
                nontaxabletxt.Text = String.Format(numberFormat, CDbl(nontaxabletxt.Text))
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(", ", String.Empty)
                taxtxt.Text = String.Format(numberFormat, CDbl(taxtxt.Text))
                taxtxt.Text = taxtxt.Text.Replace(", ", String.Empty)
                netamt.Text = String.Format(numberFormat, CDbl(netamt.Text))
                netamt.Text = netamt.Text.Replace(", ", String.Empty)
                sgst.Text = String.Format(numberFormat, CDbl(sgst.Text))
                sgst.Text = sgst.Text.Replace(", ", String.Empty)
                cgst.Text = String.Format(numberFormat, CDbl(cgst.Text))
                cgst.Text = cgst.Text.Replace(", ", String.Empty)
                igsttxt.Text = String.Format(numberFormat, CDbl(igsttxt.Text))
                igsttxt.Text = igsttxt.Text.Replace(", ", String.Empty)
                cesstxt.Text = String.Format(numberFormat, CDbl(cesstxt.Text))
                cesstxt.Text = cesstxt.Text.Replace(", ", String.Empty)
                totalgst.Text = String.Format(numberFormat, CDbl(totalgst.Text))
                totalgst.Text = totalgst.Text.Replace(", ", String.Empty)
                qtytxt.Text = String.Format(numberFormat, CDbl(qtytxt.Text))
                qtytxt.Text = qtytxt.Text.Replace(", ", String.Empty)
                ProfitTxt.Text = String.Format(numberFormat, CDbl(ProfitTxt.Text))
                ProfitTxt.Text = ProfitTxt.Text.Replace(", ", String.Empty)
                ' Reapplies the saved Show/Hide column settings after the data has been reloaded.
                ColumnsBtn_Click(sender, e)
                ' Runs the ProfInclVATBtn handler only when its caption reads Enable.
                If ProfInclVATBtn.Text = "Enable" Then
                    ProfInclVATBtn_Click(sender, e)
                End If
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected row's voucher in MainTransaction2 inside the MDI parent. This is allowed
    ''' only when the report branch equals the logged-in branch and a row is selected.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
            If TransactionsTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
            WindowState = FormWindowState.Minimized
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = VoucherCmb.Text
            ' Cells(4) of the current row supplies the voucher number handed to MainTransaction2
            ' through TempVcno.
            MainTransaction2.TempVcno.Text = CStr(TransactionsTBLDataGridView.CurrentRow.Cells(4).Value)
        Else
            MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Opens ItemWiseTransactonsShow at this form's position and height, with the width of
    ''' TableLayoutPanel1.
    ''' </summary>
    Private Sub ColumnBtn_Click(sender As Object, e As EventArgs) Handles ColumnBtn.Click
        ItemWiseTransactonsShow.Height = Height
        ItemWiseTransactonsShow.Left = Left
        ItemWiseTransactonsShow.Top = Top
        ItemWiseTransactonsShow.Width = TableLayoutPanel1.Width
        ItemWiseTransactonsShow.Show()
    End Sub

    ''' <summary>
    ''' Column i of the transaction grid takes its visibility from cell i of the settings grid's
    ''' current row. Trimmed text equal to Show in any case, such as " show ", makes the column
    ''' visible. Any other value, a missing cell or no current row hides it, so grid columns beyond
    ''' the settings row's cell count are always hidden.
    ''' </summary>
    Private Sub ColumnsBtn_Click(sender As Object, e As EventArgs) Handles ColumnsBtn.Click
        For i As Integer = 0 To TransactionsTBLDataGridView.Columns.Count - 1
            Dim setting As Object = Nothing
            If CLTraItmRptDataGridView.CurrentRow IsNot Nothing AndAlso i < CLTraItmRptDataGridView.CurrentRow.Cells.Count Then
                setting = CLTraItmRptDataGridView.CurrentRow.Cells(i).Value
            End If
            If setting IsNot Nothing AndAlso setting.ToString().Trim().Equals("Show", StringComparison.OrdinalIgnoreCase) Then
                TransactionsTBLDataGridView.Columns(i).Visible = True
            Else
                TransactionsTBLDataGridView.Columns(i).Visible = False
            End If
        Next
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint
    End Sub

    Private Sub Panel8_Paint(sender As Object, e As PaintEventArgs) Handles Panel8.Paint
    End Sub

    ''' <summary>
    ''' Records the chosen template name, then switches from the grid to ReportViewer1 showing that
    ''' RDLC template.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        Dim appDirectory As String = My.Application.Info.DirectoryPath
        Dim templateFile As String = appDirectory + "\SalesProfitItmRpt.dll"
        ' The file is deleted first because OpenTextFileWriter is opened in append mode; without
        ' the delete, template names from earlier prints would pile up in the file.
        If System.IO.File.Exists(templateFile) Then
            System.IO.File.Delete(templateFile)
        End If
        Dim writer = My.Computer.FileSystem.OpenTextFileWriter(templateFile, True)
        writer.WriteLine(pvtemplatescmb.Text)
        writer.Close()
        Panel9.Visible = False
        Panel12.Visible = False
        Panel3.Visible = True
        TransactionsTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' The template file is looked up as Templates\Reports\SalesProfitItem\<name>.rdlc under
        ' the application folder, using the combo text as the file name.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\SalesProfitItem\" + pvtemplatescmb.Text + ".rdlc"
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Toggles Label1 on each tick to make it blink; pvtemplatescmb_SelectedIndexChanged stops this
    ''' once a template is chosen.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Label1.Visible = True Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick
    End Sub

    ''' <summary>
    ''' Works like Button18, but first refuses while MainTransaction2 is still visible so that an
    ''' open voucher is not replaced.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        If MainTransaction2.Visible = True Then
            MsgBox("Please close transaction voucher.", MsgBoxStyle.OkOnly)
        Else
            If ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
                WindowState = FormWindowState.Minimized
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = VoucherCmb.Text
                MainTransaction2.TempVcno.Text = CStr(TransactionsTBLDataGridView.CurrentRow.Cells(4).Value)
            Else
                MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly)
            End If
        End If
    End Sub

    ''' <summary>
    ''' When all branches is checked the branch combo is hidden, because the transaction filter then
    ''' ignores it; its text is still used for the title and company filters.
    ''' </summary>
    Private Sub allbranchcheck_CheckedChanged(sender As Object, e As EventArgs) Handles allbranchcheck.CheckedChanged
        If allbranchcheck.Checked = True Then
            ComboBox1.Visible = False
        Else
            ComboBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Stores a mode string on ProductListFrm and opens it modally; this and itemselection1 differ
    ''' only in that string.
    ''' </summary>
    Private Sub itemSelection2_Click(sender As Object, e As EventArgs) Handles itemSelection2.Click
        ProductListFrm.AddType.Text = "ProfitItemWisecustom1"
        ProductListFrm.ShowDialog()
    End Sub

    Private Sub itemselection1_Click(sender As Object, e As EventArgs) Handles itemselection1.Click
        ProductListFrm.AddType.Text = "ProfitItemWisecustom"
        ProductListFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Choosing any non-empty template stops Timer2 and hides Label1, ending the blinking prompt.
    ''' </summary>
    Private Sub pvtemplatescmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles pvtemplatescmb.SelectedIndexChanged
        If pvtemplatescmb.Text <> "" Then
            Timer2.Enabled = False
            Label1.Visible = False
        End If
    End Sub

End Class
