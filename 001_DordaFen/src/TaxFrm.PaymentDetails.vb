' Lets the user drill from a tax-category row in DataGridView2 into the matching payment vouchers,
' shown either in LedgerVoucherTBLDataGridView or as an RDLC report in ReportViewer2. A ViewPY
' click filters LedgerVoucherTBLBindingSource by date range, branch, category and either a chosen
' payment name or the Payment voucher type. It then moves to the second tab and fills the
' pvtittle, pvdatebetween and pvrptgenat labels. When pvtemplatescmb holds a template name,
' control passes to the preview handler, which copies those labels into the report-title record,
' saves and reloads it, loads the template file and writes the template name to disk. The grid
' button switches the display back without touching the filter.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only on clicks in the ViewPY column. Cell 0 of the current row must exactly match one
    ''' of the five category strings below, or nothing happens. Any exception is caught and its
    ''' message shown, so a failing step skips the rest and the user sees why.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        Try

            ' The column is matched by its Name, so renaming ViewPY in the designer disables the
            ' whole handler, and content clicks in any other column do nothing.
            If DataGridView2.Columns(e.ColumnIndex).Name = "ViewPY" Then
                ' The five category checks are separate If statements rather than ElseIf, but
                ' their values differ, so at most one block runs per click. The blocks differ only
                ' in the category text, which is also the filter value, so a change to the steps
                ' must be repeated in all five.
                If DataGridView2.CurrentRow.Cells(0).Value = "Standard Rated Domestic" Then

                    ' With CheckBox6 ticked, the filter keys on the voucher name picked in
                    ' PaymentCmb instead of on voucher type Payment; both forms keep the date
                    ' range, branch and category terms.
                    If CheckBox6.Checked = True Then
                        ' Only the combo texts have single quotes doubled, so a branch typed as
                        ' North's becomes North''s and stays inside its literal; the date picker
                        ' texts are inserted exactly as the pickers display them.
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                    Else

                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Standard Rated Domestic'"
                    End If

                    ' Moves to the second tab (index 1) before the view is chosen, so the user
                    ' lands there whichever view is shown below.
                    Me.TabControl1.SelectedIndex = 1


                    ' Empty template text means the plain grid; any other text is treated as a
                    ' template name and handed to the preview handler.
                    If pvtemplatescmb.Text = "" Then
                        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
                        Me.LedgerVoucherTBLDataGridView.Visible = True
                        Me.ReportViewer2.Visible = False


                        ' The title is the category plus " Payments", so the Exempted row gives
                        ' "Exempted Payments"; the generated-at label joins the date and time
                        ' controls with one space.
                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text

                    Else
                        Me.ReportViewer2.Dock = DockStyle.Fill
                        Me.ReportViewer2.Visible = True
                        Me.LedgerVoucherTBLDataGridView.Visible = False

                        ' The three labels must be set before the preview call below, because the
                        ' preview copies them into the report-title fields; calling it first would
                        ' put the previous click's text into the report.
                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                        ' Sender and e from the grid event are passed through; the preview handler
                        ' does not read them.
                        pvtemplatepreviewbtn_Click(sender, e)
                    End If

                End If

                ' Same steps as the block above, with Standard Rated Import as both the row match
                ' and the filter value.
                If DataGridView2.CurrentRow.Cells(0).Value = "Standard Rated Import" Then

                    If CheckBox6.Checked = True Then
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Standard Rated Import'"
                    Else

                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Standard Rated Import'"
                    End If

                    Me.TabControl1.SelectedIndex = 1


                    If pvtemplatescmb.Text = "" Then
                        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
                        Me.LedgerVoucherTBLDataGridView.Visible = True
                        Me.ReportViewer2.Visible = False


                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text

                    Else
                        Me.ReportViewer2.Dock = DockStyle.Fill
                        Me.ReportViewer2.Visible = True
                        Me.LedgerVoucherTBLDataGridView.Visible = False

                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                        pvtemplatepreviewbtn_Click(sender, e)
                    End If
                End If

                ' The match string and the filter value here must stay identical, spelling
                ' included, to the text in the summary grid and in LedTAXCatShortNo, or the row is
                ' ignored or the filter returns no vouchers.
                If DataGridView2.CurrentRow.Cells(0).Value = "Zero Rated Demestic" Then
                    If CheckBox6.Checked = True Then
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                    Else

                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Zero Rated Demestic'"
                    End If

                    Me.TabControl1.SelectedIndex = 1


                    If pvtemplatescmb.Text = "" Then
                        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
                        Me.LedgerVoucherTBLDataGridView.Visible = True
                        Me.ReportViewer2.Visible = False


                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text

                    Else
                        Me.ReportViewer2.Dock = DockStyle.Fill
                        Me.ReportViewer2.Visible = True
                        Me.LedgerVoucherTBLDataGridView.Visible = False

                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                        pvtemplatepreviewbtn_Click(sender, e)
                    End If
                End If

                ' Same steps again for Zero Rated Import.
                If DataGridView2.CurrentRow.Cells(0).Value = "Zero Rated Import" Then
                    If CheckBox6.Checked = True Then
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Zero Rated Import'"
                    Else

                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Zero Rated Import'"
                    End If
                    Me.TabControl1.SelectedIndex = 1


                    If pvtemplatescmb.Text = "" Then
                        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
                        Me.LedgerVoucherTBLDataGridView.Visible = True
                        Me.ReportViewer2.Visible = False


                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text

                    Else
                        Me.ReportViewer2.Dock = DockStyle.Fill
                        Me.ReportViewer2.Visible = True
                        Me.LedgerVoucherTBLDataGridView.Visible = False

                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                        pvtemplatepreviewbtn_Click(sender, e)
                    End If
                End If

                ' Same steps again for Exempted, the last category handled; any other row text
                ' falls through with nothing done.
                If DataGridView2.CurrentRow.Cells(0).Value = "Exempted" Then
                    If CheckBox6.Checked = True Then
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherName ='" + PaymentCmb.Text.Replace("'", "''") + "'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Exempted'"
                    Else

                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text & "'and LedSinVoucherDate <='" + DateTimePicker2.Text & "'and LedSinVoucherType ='Payment'and LedSinBranch ='" + BranchCmb.Text.Replace("'", "''") & "'and LedTAXCatShortNo ='Exempted'"
                    End If
                    Me.TabControl1.SelectedIndex = 1


                    If pvtemplatescmb.Text = "" Then
                        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
                        Me.LedgerVoucherTBLDataGridView.Visible = True
                        Me.ReportViewer2.Visible = False


                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text

                    Else
                        Me.ReportViewer2.Dock = DockStyle.Fill
                        Me.ReportViewer2.Visible = True
                        Me.LedgerVoucherTBLDataGridView.Visible = False

                        pvtittle.Text = DataGridView2.CurrentRow.Cells(0).Value + " Payments"
                        pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
                        pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
                        pvtemplatepreviewbtn_Click(sender, e)
                    End If
                End If

            End If

        Catch ex As Exception
            ' Shows only the message text; any filter or tab change applied before the failing
            ' step stays in effect.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pttempsettlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked

        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x, y) takes,
        ' so the menu opens at the pointer.
        ContextMenuStrip2.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub pvtemplatepreviewbtn_Click(sender As Object, e As EventArgs) Handles pvtemplatepreviewbtn.Click

        ' Guards the direct button click; when reached from the grid handler, the template text
        ' has already been checked as non-empty.
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please select a template")
        Else
            ' Copies the header labels into the report-title text boxes, so the report shows
            ' whatever the labels held at this moment, including edits made by hand after the last
            ' grid click.
            RptBranchTextBox.Text = BranchCmb.Text
            RptTittleTextBox.Text = pvtittle.Text
            RptDateFrmAndToTextBox.Text = pvdatebetween.Text
            ReportGeneratedAtTextBox.Text = pvrptgenat.Text
            ' Validate and EndEdit push the text box values into the current ReportTittle row, so
            ' Update then writes those edits to the database.
            Validate()
            Me.ReportTittleBindingSource.EndEdit()
            Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
            ' The connection string is replaced only after Update, so the save uses the adapter's
            ' earlier connection and the reload uses the one in Form1's DTConText. The Fill
            ' reloads ReportTittle so the report reads the saved row.
            ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
            ' The template path is built from the application folder. For example, template "A4"
            ' resolves to Templates\Reports\GCCvatPV\A4.rdlc there.
            ReportViewer2.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\GCCvatPV\" + pvtemplatescmb.Text + ".rdlc"

            ' RefreshReport renders with the path just set; setting the path after the refresh
            ' would leave the old template on screen.
            ReportViewer2.RefreshReport()

            ' The viewer is shown here too, so a direct button click also switches away from the
            ' grid.
            Me.ReportViewer2.Dock = DockStyle.Fill
            Me.ReportViewer2.Visible = True
            Me.LedgerVoucherTBLDataGridView.Visible = False


            Dim curDir As String
            curDir = My.Application.Info.DirectoryPath

            Dim filepath1 As String
            filepath1 = curDir + "\GCCVatPVdef.dll"
            Dim sFolder As String
            sFolder = filepath1

            ' Deleting first and then opening in append mode leaves the file holding only the
            ' latest template name on one line, e.g. "A4" followed by a line break.
            If System.IO.File.Exists(sFolder) = True Then
                System.IO.File.Delete(sFolder)
            End If
            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filepath1, True)
            objWriter.WriteLine(pvtemplatescmb.Text)
            ' Closing flushes the line to disk and releases the file, so the next preview can
            ' delete it again.
            objWriter.Close()

        End If



    End Sub
    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs) Handles pvtemplagridbtn.Click
        ' Only swaps docking and visibility; the binding-source filter and the labels from the
        ' last ViewPY click stay as they were, so the report button can bring the same data back.
        Me.LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill
        Me.LedgerVoucherTBLDataGridView.Visible = True
        Me.ReportViewer2.Visible = False
    End Sub

End Class
