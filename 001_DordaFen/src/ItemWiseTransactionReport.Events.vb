' Loads and displays the item-wise transaction report and handles the form's other buttons and
' pickers. The load button checks the user's view permission and writes the heading fields into
' ReportTittle for the chosen branch. It then fills TransactionsTBL, CompanyTBL and ReportTittle
' through their table adapters, narrows TransactionsTBLBindingSource with a filter built from the
' form's combos, and totals the visible grid rows into the footer boxes. The print button swaps
' the grid for ReportViewer1 with an .rdlc template named in pvtemplatescmb, and the load button
' swaps back, so the two set Panel3, Panel9 and Panel12 in opposite ways. Opening a voucher
' minimizes this form and hands the grid's column 4 value to MainTransaction2, and only for the
' branch matching MdiMainFrm.branchlbl.
Partial Class ItemWiseTransactionReport

    ''' <summary>
    ''' pvtittle is set before the permission query because its text is the PVoucher key. For
    ''' example, voucher type Sales gives "Sales Report". Only a PView value of exactly "Block"
    ''' stops the load.
    ''' </summary>
    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        pvtittle.Text = VoucherCmb.Text + " Report"
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.Parameters.AddWithValue("@PVoucher", pvtittle.Text)
        cmd21.ExecuteNonQuery()
        Dim d As SqlClient.SqlDataReader = cmd21.ExecuteReader()
        ' When no UsrPrmiss row matches, ViewTxt is left unchanged, so the value from an earlier
        ' load decides.
        If d.Read() Then
            ViewTxt.Text = d(0).ToString()
        End If
        con21.Close()
        If ViewTxt.Text = "Block" Then
            MsgBox("User permission denied.")
        Else
            TransactionsTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionsTBLDataGridView.Dock = DockStyle.Fill
            Panel3.Visible = False
            Panel9.Visible = True
            Panel12.Visible = True
            ' A stock transfer needs different source (ComboBox1) and destination (ComboBox4)
            ' branches. With the same branch in both, nothing is loaded.
            If VoucherCmb.Text = "Stock Transfer" AndAlso ComboBox1.Text = ComboBox4.Text Then
                MsgBox("Error : Same Branch and destination Branch.")
            Else
                Cursor = Cursors.WaitCursor
                ' Both pickers take the current time, and their displayed text goes into the
                ' "Report Generated At" line, so its layout follows each picker's format.
                generatedatpicker.Value = DateTime.Now
                reportgeneratedtime.Value = DateTime.Now
                pvtittle.Text = VoucherCmb.Text + " Report"
                Text = VoucherCmb.Text + " Report Item Wise"
                pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                conRT.ConnectionString = Form1.DTConText.Text
                If conRT.State = ConnectionState.Open Then
                    conRT.Close()
                End If
                conRT.Open()
                ' Each ReportTittle field is written by its own UPDATE on a freshly opened
                ' connection. Only rows whose RptBranch equals ComboBox1's text change, and if no
                ' row exists for that branch nothing is written.
                cmdRT = conRT.CreateCommand()
                cmdRT.CommandType = CommandType.Text
                cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch"
                cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text)
                cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
                cmdRT.ExecuteNonQuery()
                conRT.Close()
                conRT.ConnectionString = Form1.DTConText.Text
                If conRT.State = ConnectionState.Open Then
                    conRT.Close()
                End If
                conRT.Open()
                cmdRT = conRT.CreateCommand()
                cmdRT.CommandType = CommandType.Text
                cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch"
                cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text)
                cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
                cmdRT.ExecuteNonQuery()
                conRT.Close()
                conRT.ConnectionString = Form1.DTConText.Text
                If conRT.State = ConnectionState.Open Then
                    conRT.Close()
                End If
                conRT.Open()
                cmdRT = conRT.CreateCommand()
                cmdRT.CommandType = CommandType.Text
                cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
                cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text)
                cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
                cmdRT.ExecuteNonQuery()
                conRT.Close()
                conRT.ConnectionString = Form1.DTConText.Text
                If conRT.State = ConnectionState.Open Then
                    conRT.Close()
                End If
                conRT.Open()
                cmdRT = conRT.CreateCommand()
                cmdRT.CommandType = CommandType.Text
                ' OpeningBalance is set to the literal '0' for the branch on every load.
                cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch"
                cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
                cmdRT.ExecuteNonQuery()
                conRT.Close()
                ' This refill comes after the four updates so the ReportTittle rows read back into
                ' the dataset hold the new title, range and time.
                ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
                TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The adapter query takes the voucher type and both picker values as text. The
                ' binding-source filter below then narrows the loaded rows further.
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, CStr(DateTimePicker1.Value), CStr(DateTimePicker2.Value))
                CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
                ' Single quotes in ComboBox1's text are doubled so the name stays inside the
                ' quoted filter literal, e.g. A'B becomes A''B. These two filters read ComboBox1
                ' even when allbranchcheck is ticked and the combo is hidden.
                CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text.Replace("'", "''") + "'"
                ' There are four filter variants. With allbranchcheck clear, an MBranch equality
                ' is included, and a non-empty StatusCombo adds an exact MProcessStatus match.
                ' Like '%x' has no trailing %, so it matches values ending in x. MEmployee has %
                ' on both sides and matches x anywhere. For example, ComboBox2 text 12 matches
                ' item codes A12 and 12 but not 120. An empty combo leaves just %, which matches
                ' any text.
                If Not allbranchcheck.Checked Then
                    If StatusCombo.Text = "" Then
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text + "' and MVoucherName ='" + VoucherCmb.Text + "' and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "' and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "' and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "' and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "' and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "' and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "' and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "' and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "' and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "' and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text + "' and MVoucherName ='" + VoucherCmb.Text + "' and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "' and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "' and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "' and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "' and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "' and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "' and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "' and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "' and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "' and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "' and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
                If allbranchcheck.Checked Then
                    If StatusCombo.Text = "" Then
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text + "' and MVoucherName ='" + VoucherCmb.Text + "' and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "' and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "' and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "' and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "' and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "' and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "' and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "' and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "' and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    Else
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text + "' and MVoucherName ='" + VoucherCmb.Text + "' and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "' and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "' and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "' and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "' and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "' and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "' and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "' and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "' and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "' and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'"
                    End If
                End If
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                pvtittle.Visible = True
                Panel12.Visible = True
                Panel9.Visible = True
                Panel6.Visible = True
                logopnl.Visible = False
                pvdatebetween.Visible = True
                pvrptgenat.Visible = True
                ' Each footer total walks every row the filter leaves in the grid. The accumulator
                ' is text. With numeric cell values, VB's late-bound + converts it to a number and
                ' adds, and CStr turns the sum back into text. For example, "0" + 2 gives 2, then
                ' + 3.5 gives "5.5".
                Dim qtySum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    qtySum = CStr(qtySum + TransactionsTBLDataGridView.Rows(i).Cells(27).Value)
                Next
                qtytxt.Text = qtySum
                ' Columns 35, 37, 39 and 41 feed sgst, cgst, igsttxt and cesstxt, whose sum later
                ' becomes totalgst.
                Dim sgstSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    sgstSum = CStr(sgstSum + TransactionsTBLDataGridView.Rows(i).Cells(35).Value)
                Next
                sgst.Text = sgstSum
                Dim cgstSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    cgstSum = CStr(cgstSum + TransactionsTBLDataGridView.Rows(i).Cells(37).Value)
                Next
                cgst.Text = cgstSum
                Dim igstSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    igstSum = CStr(igstSum + TransactionsTBLDataGridView.Rows(i).Cells(39).Value)
                Next
                igsttxt.Text = igstSum
                Dim cessSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    cessSum = CStr(cessSum + TransactionsTBLDataGridView.Rows(i).Cells(41).Value)
                Next
                cesstxt.Text = cessSum
                Dim grandSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    grandSum = CStr(grandSum + TransactionsTBLDataGridView.Rows(i).Cells(42).Value)
                Next
                grandtotaltxt.Text = grandSum
                Dim discSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    discSum = CStr(discSum + TransactionsTBLDataGridView.Rows(i).Cells(43).Value)
                Next
                discoundtxt.Text = discSum
                Dim taxableSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    taxableSum = CStr(taxableSum + TransactionsTBLDataGridView.Rows(i).Cells(44).Value)
                Next
                taxabletxt.Text = taxableSum
                Dim taxSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    taxSum = CStr(taxSum + TransactionsTBLDataGridView.Rows(i).Cells(45).Value)
                Next
                taxtxt.Text = taxSum
                Dim netSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    netSum = CStr(netSum + TransactionsTBLDataGridView.Rows(i).Cells(46).Value)
                Next
                netamt.Text = netSum
                Dim nonTaxSum As String = "0"
                For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    nonTaxSum = CStr(nonTaxSum + TransactionsTBLDataGridView.Rows(i).Cells(53).Value)
                Next
                nontaxabletxt.Text = nonTaxSum
                ' totalgst is summed before any box is formatted because Val stops at the first
                ' character it cannot read, so a formatted text such as 1,234.50 would give 1.
                totalgst.Text = CStr(Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text))
                ' ComDesimalPlsTextBox supplies a .NET format specifier used for every footer
                ' total. For example, a specifier of 0.00 turns 1234.5 into 1234.50. CDbl needs
                ' each box to hold parseable number text here. Each following Replace removes any
                ' comma followed by a space from the formatted text.
                Dim fmt As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
                grandtotaltxt.Text = String.Format(fmt, CDbl(grandtotaltxt.Text))
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(", ", String.Empty)
                discoundtxt.Text = String.Format(fmt, CDbl(discoundtxt.Text))
                discoundtxt.Text = discoundtxt.Text.Replace(", ", String.Empty)
                taxabletxt.Text = String.Format(fmt, CDbl(taxabletxt.Text))
                taxabletxt.Text = taxabletxt.Text.Replace(", ", String.Empty)
                nontaxabletxt.Text = String.Format(fmt, CDbl(nontaxabletxt.Text))
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(", ", String.Empty)
                taxtxt.Text = String.Format(fmt, CDbl(taxtxt.Text))
                taxtxt.Text = taxtxt.Text.Replace(", ", String.Empty)
                netamt.Text = String.Format(fmt, CDbl(netamt.Text))
                netamt.Text = netamt.Text.Replace(", ", String.Empty)
                sgst.Text = String.Format(fmt, CDbl(sgst.Text))
                sgst.Text = sgst.Text.Replace(", ", String.Empty)
                cgst.Text = String.Format(fmt, CDbl(cgst.Text))
                cgst.Text = cgst.Text.Replace(", ", String.Empty)
                igsttxt.Text = String.Format(fmt, CDbl(igsttxt.Text))
                igsttxt.Text = igsttxt.Text.Replace(", ", String.Empty)
                cesstxt.Text = String.Format(fmt, CDbl(cesstxt.Text))
                cesstxt.Text = cesstxt.Text.Replace(", ", String.Empty)
                totalgst.Text = String.Format(fmt, CDbl(totalgst.Text))
                totalgst.Text = totalgst.Text.Replace(", ", String.Empty)
                qtytxt.Text = String.Format(fmt, CDbl(qtytxt.Text))
                qtytxt.Text = qtytxt.Text.Replace(", ", String.Empty)
                ' StockBtn_Click runs only when the current row of CLTraItmRptDataGridView has
                ' more than 56 cells and cell 56 reads "Show". The Count check keeps index 56 in
                ' range. ColumnsBtn_Click runs on every load, after the filter and totals.
                If CLTraItmRptDataGridView.CurrentRow IsNot Nothing AndAlso CLTraItmRptDataGridView.CurrentRow.Cells.Count > 56 AndAlso CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Show" Then
                    StockBtn_Click(sender, e)
                End If
                ColumnsBtn_Click(sender, e)
                ' The wait cursor set at the start is restored only here, after all loading and
                ' totalling.
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected row's voucher, but only when ComboBox1 shows the user's own branch from
    ''' MdiMainFrm.branchlbl. With no current row it returns before this form is minimized.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
            If TransactionsTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
            WindowState = FormWindowState.Minimized
            MainTransaction2.MdiParent = MdiMainFrm
            ' The voucher form becomes an MDI child 75 pixels narrower and 125 shorter than the
            ' main window. For example, a 1366 by 768 parent gives 1291 by 643.
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The title and the voucher number from grid column 4 are written after Show returns.
            MainTransaction2.TittleHead.Text = VoucherCmb.Text
            MainTransaction2.TempVcno.Text = CStr(TransactionsTBLDataGridView.CurrentRow.Cells(4).Value)
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If
    End Sub

    ''' <summary>
    ''' Places ItemWiseTransactonsShow at this form's top-left corner, with this form's height and
    ''' the width of TableLayoutPanel1.
    ''' </summary>
    Private Sub ColumnBtn_Click(sender As Object, e As EventArgs) Handles ColumnBtn.Click
        ItemWiseTransactonsShow.Height = Height
        ItemWiseTransactonsShow.Left = Left
        ItemWiseTransactonsShow.Top = Top
        ItemWiseTransactonsShow.Width = TableLayoutPanel1.Width
        ItemWiseTransactonsShow.Show()
    End Sub

    Private Sub ItemCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemCombo.SelectedIndexChanged
    End Sub

    Private Sub MOPCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MOPCmb.SelectedIndexChanged
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint
    End Sub

    ''' <summary>
    ''' The chosen template name is saved to TransactionItmRpt.dll in the application folder. The
    ''' file is deleted first because OpenTextFileWriter opens it in append mode, so each print
    ''' would otherwise add another line.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        Dim dirPath As String = My.Application.Info.DirectoryPath
        Dim filePath As String = dirPath + "\TransactionItmRpt.dll"
        If IO.File.Exists(filePath) Then
            IO.File.Delete(filePath)
        End If
        Using fs = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
            fs.WriteLine(pvtemplatescmb.Text)
        End Using
        TransactionsTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' The template must exist as <name>.rdlc under Templates\Reports\MainItem beside the
        ' executable. The panels switch opposite to the load button.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\MainItem\" + pvtemplatescmb.Text + ".rdlc"
        ReportViewer1.RefreshReport()
        Panel3.Visible = True
        Panel9.Visible = False
        Panel12.Visible = False
    End Sub

    Private Sub SummarizeBtn_Click(sender As Object, e As EventArgs) Handles SummarizeBtn.Click
        ' Control.MousePosition is in screen coordinates, which this Show overload expects, so the
        ' menu opens at the pointer.
        SummarizeMenu.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Each tick flips Label1, so one on-off blink takes two timer intervals.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Label1.Visible = True Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same opening path as Button18, but is refused while MainTransaction2 is already
    ''' visible.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        If MainTransaction2.Visible = True Then
            MsgBox("Please close transaction voucher.")
        ElseIf ComboBox1.Text = MdiMainFrm.branchlbl.Text Then
            WindowState = FormWindowState.Minimized
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = VoucherCmb.Text
            MainTransaction2.TempVcno.Text = CStr(TransactionsTBLDataGridView.CurrentRow.Cells(4).Value)
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If
    End Sub

    ''' <summary>
    ''' Hiding ComboBox1 marks all-branch mode. The load button then drops the MBranch condition,
    ''' though the company and title filters still read ComboBox1.
    ''' </summary>
    Private Sub allbranchcheck_CheckedChanged(sender As Object, e As EventArgs) Handles allbranchcheck.CheckedChanged
        If allbranchcheck.Checked Then
            ComboBox1.Visible = False
        Else
            ComboBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' AddType is set before the modal ShowDialog, so ProductListFrm already holds the tag of the
    ''' selector that opened it. This button passes the custom tag, and itemselection1 passes the
    ''' normal one.
    ''' </summary>
    Private Sub itemSelection2_Click(sender As Object, e As EventArgs) Handles itemSelection2.Click
        ProductListFrm.AddType.Text = "TransactionItemWisecustom"
        ProductListFrm.ShowDialog()
    End Sub

    Private Sub itemselection1_Click(sender As Object, e As EventArgs) Handles itemselection1.Click
        ProductListFrm.AddType.Text = "TransactionItemWisenormal"
        ProductListFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Choosing any non-empty template stops Timer2 and hides Label1. Clearing the selection does
    ''' not restart the blinking.
    ''' </summary>
    Private Sub pvtemplatescmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles pvtemplatescmb.SelectedIndexChanged
        If pvtemplatescmb.Text <> "" Then
            Timer2.Enabled = False
            Label1.Visible = False
        End If
    End Sub

End Class
