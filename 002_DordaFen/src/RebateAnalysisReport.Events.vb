' Drives the report form's buttons, menus and grid events: opening the selected voucher, building
' a user-wise summary, switching between the grid and a report viewer, and managing report
' template files. The template named in pvtemplatescmb is shared state: PrintBtn and
' DeleteTemplate build a path to that name plus .rdlc under Templates\Reports\MainItem in the
' application folder, and CopyTemplate passes the name to its dialog. PrintBtn and CloseBtn form a
' pair, because PrintBtn hides the grid and shows ReportViewer1 and CloseBtn undoes that before it
' will close the form. Timer2 blinks Label1 until a template is chosen.
Namespace Global.DordaFen
    Partial Class RebateAnalysisReport

        ''' <summary>
        ''' Opens the grid's current voucher in MainTransaction2 as a child of MdiMainFrm, sized 75
        ''' pixels narrower and 125 pixels shorter than the main frame. This happens only when
        ''' ComboBox1 shows the same text as the main frame's branch label. Column 4 of the current
        ''' row goes into TempVcno as text, so a current row must exist. Unlike the double-click
        ''' path, this button does not first check whether MainTransaction2 is already visible.
        ''' </summary>
        Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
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
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End Sub

        ''' <summary>
        ''' Only minimizes this form and leaves the grid, report view and summary forms unchanged.
        ''' </summary>
        Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
            WindowState = FormWindowState.Minimized
        End Sub

        ''' <summary>
        ''' Builds the user-wise summary on SummariseItemWiseTransactions with the same steps as the
        ''' employee-wise summary, but keyed on column 11 instead of column 9. It clears the target
        ''' grid, copies every row, keeps the first row per key, totals the amount columns from the
        ''' source grid, then sorts by column 27 and sets the titles.
        ''' </summary>
        Private Sub ByUserSummarizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByUserSummarizedToolStripMenuItem.Click
            SummariseItemWiseTransactions.Show()
            SummariseItemWiseTransactions.TopMost = True
            Dim i As Integer
            Dim n As Integer
            Dim aa As Integer
            ' Clearing runs only when the target grid already has rows. n is RowCount + 1 and the
            ' loop runs n - 1 times, once per existing row, so 4 rows give n = 5 and aa runs from
            ' 1 to 4. Each pass removes the current item before moving on.
            If Not (SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount = 0) Then
                n = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
                aa = 1
                For aa = 1 To n - 1
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent()
                    SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
                Next
            End If
            ' Each source row is copied into the item AddNew returns, cells 0 to 55 by position,
            ' through the target's CurrentRow. Both grids therefore need at least 56 columns in
            ' matching order.
            For a As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                SelectNewRow(SummariseItemWiseTransactions.TransactionsTBLDataGridView, SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew())
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(0).Value = TransactionsTBLDataGridView.Rows(a).Cells(0).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = TransactionsTBLDataGridView.Rows(a).Cells(1).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = TransactionsTBLDataGridView.Rows(a).Cells(2).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = TransactionsTBLDataGridView.Rows(a).Cells(3).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = TransactionsTBLDataGridView.Rows(a).Cells(4).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = TransactionsTBLDataGridView.Rows(a).Cells(5).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = TransactionsTBLDataGridView.Rows(a).Cells(6).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = TransactionsTBLDataGridView.Rows(a).Cells(7).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = TransactionsTBLDataGridView.Rows(a).Cells(8).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = TransactionsTBLDataGridView.Rows(a).Cells(9).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TransactionsTBLDataGridView.Rows(a).Cells(10).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = TransactionsTBLDataGridView.Rows(a).Cells(11).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = TransactionsTBLDataGridView.Rows(a).Cells(12).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = TransactionsTBLDataGridView.Rows(a).Cells(13).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(14).Value = TransactionsTBLDataGridView.Rows(a).Cells(14).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.Rows(a).Cells(15).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.Rows(a).Cells(16).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.Rows(a).Cells(17).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.Rows(a).Cells(18).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.Rows(a).Cells(19).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.Rows(a).Cells(20).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.Rows(a).Cells(21).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.Rows(a).Cells(22).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.Rows(a).Cells(23).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.Rows(a).Cells(24).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.Rows(a).Cells(25).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.Rows(a).Cells(26).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.Rows(a).Cells(27).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.Rows(a).Cells(28).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.Rows(a).Cells(29).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.Rows(a).Cells(30).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.Rows(a).Cells(31).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.Rows(a).Cells(32).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.Rows(a).Cells(33).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.Rows(a).Cells(34).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.Rows(a).Cells(35).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.Rows(a).Cells(36).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.Rows(a).Cells(37).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.Rows(a).Cells(38).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.Rows(a).Cells(39).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.Rows(a).Cells(40).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.Rows(a).Cells(41).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.Rows(a).Cells(42).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.Rows(a).Cells(43).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.Rows(a).Cells(44).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.Rows(a).Cells(45).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.Rows(a).Cells(46).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.Rows(a).Cells(47).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.Rows(a).Cells(48).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.Rows(a).Cells(49).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.Rows(a).Cells(50).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.Rows(a).Cells(51).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.Rows(a).Cells(52).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.Rows(a).Cells(53).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.Rows(a).Cells(54).Value
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.Rows(a).Cells(55).Value
            Next
            ' Mono's grid gains extra rows while rows are added, so they are re-read from the list.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.EndEdit()
            ' EndEdit commits the row still open from the last AddNew, so that row is counted and
            ' compared in the walk below.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.ResetBindings(False)
            ' Walks from the last row up and removes a row whose column 11 value matches any row
            ' above it, so the first row for each user stays. Removing index l leaves rows 0 to
            ' l-1 where they were, and the rest of the walk still uses them. For example, keys U1,
            ' U2, U2, U1 lose rows 3 and 2 and leave U1, U2.
            For l As Integer = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1 To 0 Step -1
                For j As Integer = l - 1 To 0 Step -1
                    If SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(l).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows(j).Cells(11).Value Then
                        SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveAt(l)
                        Exit For
                    End If
                Next
            Next
            ' RemoveSort puts the list back in its underlying order before the totals walk. i is
            ' reused as RowCount + 1, so the loop visits each remaining user row once, and
            ' MoveFirst plus the MoveNext at the end step CurrentRow through those rows.
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveSort()
            i = SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1
            SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst()
            For m As Integer = 1 To i - 1
                ' Each total starts as the string "0" and is rebuilt with CStr after every add.
                ' With a numeric cell, the late-bound + converts the string and adds, so "0" + 100
                ' gives 100, stored as "100", and then "100" + 50 gives 150. A text cell would be
                ' joined onto the string instead. The scan covers the whole source grid, and the
                ' result replaces the value copied from the user's first row.
                Dim qtySum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        qtySum = CStr(qtySum + TransactionsTBLDataGridView.Rows(w).Cells(27).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = qtySum
                Dim grandTotalSum As String = "0"
                ' Columns 42 to 46, 53 and 54 follow the same pattern. Each gets its own full pass
                ' over the source grid, so every summary row costs seven source scans.
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        grandTotalSum = CStr(grandTotalSum + TransactionsTBLDataGridView.Rows(w).Cells(42).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = grandTotalSum
                Dim discountSum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        discountSum = CStr(discountSum + TransactionsTBLDataGridView.Rows(w).Cells(43).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = discountSum
                Dim taxableSum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        taxableSum = CStr(taxableSum + TransactionsTBLDataGridView.Rows(w).Cells(44).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = taxableSum
                Dim taxSum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        taxSum = CStr(taxSum + TransactionsTBLDataGridView.Rows(w).Cells(45).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = taxSum
                Dim netSum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        netSum = CStr(netSum + TransactionsTBLDataGridView.Rows(w).Cells(46).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = netSum
                Dim nonTaxableSum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        nonTaxableSum = CStr(nonTaxableSum + TransactionsTBLDataGridView.Rows(w).Cells(53).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = nonTaxableSum
                Dim freeQtySum As String = "0"
                For w As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                    If TransactionsTBLDataGridView.Rows(w).Cells(11).Value = SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value Then
                        freeQtySum = CStr(freeQtySum + TransactionsTBLDataGridView.Rows(w).Cells(54).Value)
                    End If
                Next
                SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = freeQtySum
                ' Moves to the next summary row so the following pass totals a different user. The
                ' loop count was fixed before the walk, so it stops after the last row.
                SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext()
            Next
            ' Column 11 fills the spare width, and columns 11 and 27 are shown regardless of
            ' earlier settings. The sort by the column 27 totals, largest first, runs after every
            ' total is written, so the CurrentRow walk above is not reordered.
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(11).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(11).Visible = True
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27).Visible = True
            SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns(27), System.ComponentModel.ListSortDirection.Descending)
            ' The heading uses the voucher combo's current text and the subtitle uses the two
            ' pickers' displayed text, so both follow what is on screen.
            SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " User Wise"
            SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
        End Sub

        ''' <summary>
        ''' Acts as a back button while the report is shown, restoring the filled grid and the panel
        ''' layout that PrintBtn changed. Only when the report is already hidden does it close the
        ''' form. It then clears every pooled SQL Server connection in the process, not just this
        ''' form's.
        ''' </summary>
        Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
            If ReportViewer1.Visible Then
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                Panel3.Visible = False
                Panel9.Visible = True
                Panel12.Visible = True
            Else
                Close()
                SqlClient.SqlConnection.ClearAllPools()
            End If
        End Sub

        ''' <summary>
        ''' Lines ItemWiseTransactonsShow up with this form's top-left corner, with the same height
        ''' and the width of TableLayoutPanel1.
        ''' </summary>
        Private Sub ColumnBtn_Click(sender As Object, e As EventArgs) Handles ColumnBtn.Click
            ItemWiseTransactonsShow.Height = Height
            ItemWiseTransactonsShow.Left = Left
            ItemWiseTransactonsShow.Top = Top
            ItemWiseTransactonsShow.Width = TableLayoutPanel1.Width
            ItemWiseTransactonsShow.Show()
        End Sub

        ''' <summary>
        ''' ShowDialog blocks until the copy dialog closes, and only then does this form close. The
        ''' dialog receives the selected template name in PrecentName.
        ''' </summary>
        Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
            TemplateCopyFrm.TittleHead.Text = "Copy Transactions Item Wise Report Templates"
            TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
            TemplateCopyFrm.ShowDialog()
            Close()
        End Sub

        ''' <summary>
        ''' Deletes the selected template's .rdlc file and then closes the form. Any exception is
        ''' caught with no message, so the form stays open. File.Delete raises no error when the
        ''' file is absent, so a name with no matching file still reaches the success message.
        ''' </summary>
        Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
            Try
                Dim path As String = My.Application.Info.DirectoryPath + "\Templates\Reports\MainItem\" + pvtemplatescmb.Text + ".rdlc"
                IO.File.Delete(path)
                MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly, Nothing)
                Close()
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Reloads TransactionsTBL in the dataset, filtered by the voucher name and two date texts
        ''' typed into the tool strip. A query error is shown as a message box and does not end the
        ''' handler abruptly.
        ''' </summary>
        Private Sub FillByMVoucherNameDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameDateRangeToolStripButton.Click
            Try
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MDateToolStripTextBox1.Text, MDate2ToolStripTextBox1.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Opens TemplateImportFrm inside MdiMainFrm, sets its linkhead text after showing it, then
        ''' closes this form.
        ''' </summary>
        Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
            TemplateImportFrm.MdiParent = MdiMainFrm
            TemplateImportFrm.Show()
            TemplateImportFrm.linkhead.Text = "TransactionReportItem"
            Close()
        End Sub

        Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint
        End Sub

        ''' <summary>
        ''' Records the chosen template name in TransactionItmRpt.dll in the application folder,
        ''' then shows that template in ReportViewer1 in place of the grid. The file is deleted
        ''' first and then opened for appending, so it ends up holding only this one line. CloseBtn
        ''' undoes the panel and visibility changes made here.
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
            ' Uses the same folder and naming as the delete handler, so a deleted template can no
            ' longer be loaded here.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\MainItem\" + pvtemplatescmb.Text + ".rdlc"
            ReportViewer1.RefreshReport()
            Panel3.Visible = True
            Panel9.Visible = False
            Panel12.Visible = False
        End Sub

        ''' <summary>
        ''' Control.MousePosition is in screen coordinates, which is what this Show overload takes,
        ''' so the menu opens at the cursor.
        ''' </summary>
        Private Sub SummarizeBtn_Click(sender As Object, e As EventArgs) Handles SummarizeBtn.Click
            SummarizeMenu.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End Sub

        ''' <summary>
        ''' Each tick flips Label1, so it blinks at the timer's interval until a template choice
        ''' stops the timer.
        ''' </summary>
        Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
            If Label1.Visible = True Then
                Label1.Visible = False
            Else
                Label1.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' Opens the voucher the same way as Button18, after a guard: while MainTransaction2 is
        ''' visible, a double-click only shows a message and opens nothing.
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
        ''' Opens ContextMenuStrip1 at the cursor's screen position.
        ''' </summary>
        Private Sub pttempsettlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End Sub

        ''' <summary>
        ''' Choosing a non-empty template stops Timer2 and hides Label1, so the label stays hidden
        ''' instead of staying in whatever state the last tick left. An empty selection leaves the
        ''' blinking running.
        ''' </summary>
        Private Sub pvtemplatescmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles pvtemplatescmb.SelectedIndexChanged
            If pvtemplatescmb.Text <> "" Then
                Timer2.Enabled = False
                Label1.Visible = False
            End If
        End Sub

    End Class
End Namespace
