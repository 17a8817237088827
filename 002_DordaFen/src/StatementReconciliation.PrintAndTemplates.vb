' Handles the template, printing, voucher-drilldown and sharing actions of the statement
' reconciliation form. Report templates are .rdlc files under
' Templates\Reports\StatementOfAccountsStd, named by the text of TemplateCmb. Redesign temporarily
' renames a template to .rdl, opens it for editing, and copies it back; Refresh finishes that
' round trip on its own. Printing switches the form from grid view to ReportViewer1, loads the
' chosen template, filters company and title data by branch and saves the title row before
' rendering; CloseBtn reverses that switch. The share link renders the report already loaded in
' ReportViewer1 to a PDF and then opens a chat link.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' Shows the import form as an MDI child. linkhead is set after Show, so the import form
        ' receives "statementstd" only once it is already open. This form then closes and all
        ' pooled SQL connections are released.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "statementstd"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        ' From here on, any error jumps to ex and leaves without a message, so the success message
        ' appears only if File.Delete returned normally.
        On Error GoTo ex
        Dim sPath = My.Application.Info.DirectoryPath
        Dim sFilePath = sPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"

        Dim PathFile As String = sFilePath
        File.Delete(PathFile)
        MsgBox("Successfully Deleted.")
        Me.Close()
ex:
        Exit Sub
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' Prefills the copy dialog's title and the current template name. ShowDialog blocks, so
        ' this form closes only after the copy dialog is dismissed.
        TemplateCopyFrm.TittleHead.Text = "Copy Standard Statement Templates"
        TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the context menu at the current cursor position, which is in screen coordinates.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Round trip for editing a template. The .rdlc is copied to .rdl and removed, and the .rdl is
    ''' opened with the program Windows associates with that extension. The modal message then
    ''' pauses the method while the user edits. After it is dismissed, the .rdl is copied back to
    ''' .rdlc and removed. Errors in the first half are not covered by On Error and propagate as
    ''' exceptions.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim sPath = My.Application.Info.DirectoryPath
        Dim sFilePath1 = sPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
        Dim sFilePath2 = sPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
        ' AllDialogs shows the shell's progress and overwrite prompts. With DoNothing, cancelling
        ' a prompt does not raise an exception.
        FileIO.FileSystem.CopyFile(sFilePath1, sFilePath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim PathFile As String = sFilePath1
        File.Delete(PathFile)
        Dim path2 As String = sFilePath2
        Process.Start(path2)
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        ' Only the copy-back half is covered. Any error there exits silently and can leave the
        ' template stored as .rdl.
        On Error GoTo ex
        Dim sPath1 = My.Application.Info.DirectoryPath
        Dim sFilePath3 = sPath1 & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
        Dim sFilePath4 = sPath1 & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(sFilePath3, sFilePath4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim PathFile1 As String = sFilePath3
        File.Delete(PathFile1)
ex:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Completes a redesign whose copy-back did not finish: copies the .rdl back to .rdlc and
    ''' deletes the .rdl. A missing .rdl or any other error exits silently.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo ex
        Dim sPath = My.Application.Info.DirectoryPath
        Dim sFilePath1 = sPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
        Dim sFilePath2 = sPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(sFilePath1, sFilePath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim PathFile As String = sFilePath1
        File.Delete(PathFile)
ex:
        Exit Sub
    End Sub

    Private Sub FillByLedNameAnyWhereToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedNameAnyWhereToolStripButton.Click
        Try
            ' Reloads LedgerHeadTbl through the adapter query, using the toolbar text as the
            ' parameter. A query failure is shown as a message instead of being thrown.
            Me.LedgerHeadTblTableAdapter.FillByLedNameAnyWhere(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SerchTimer_Tick(sender As Object, e As EventArgs) Handles SerchTimer.Tick
        ' One-shot timer: it disables itself on the first tick and does nothing else.
        SerchTimer.Enabled = False
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Works in two stages. While the report is shown, the first click restores the grid, filter
    ''' and summary panels hidden by PrintBtn_Click. A click in grid view closes the form and clears
    ''' the connection pools.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        If ReportViewer1.Visible = True Then
            Panel8.Visible = True
            ReportViewer1.Visible = False
            LedgerMainTBLDataGridView.Visible = True

            Panel9.Visible = False
            Panel7.Visible = True
            Panel5.Visible = True
            Panel11.Visible = True

        Else
            Me.Close()
            SqlConnection.ClearAllPools()


        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub Panel5_Paint(sender As Object, e As PaintEventArgs) Handles Panel5.Paint
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub TotalBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub LedgerSelectBtn_Click(sender As Object, e As EventArgs) Handles LedgerSelectBtn.Click
        ' Button4 stays disabled while the ledger picker is open. showtimer_Tick is what
        ' re-enables it and runs it.
        Button4.Enabled = False
        ' The shared VCTemp label on the main MDI form is set to "Ledgers" before the modal picker
        ' opens.
        MdiMainFrm.VCTemp.Text = "Ledgers"
        LedgerHead.ShowDialog()

    End Sub

    Private Sub showtimer_Tick(sender As Object, e As EventArgs) Handles showtimer.Tick
        ' Re-enables Button4, runs its click handler once, and then stops the timer so the action
        ' does not repeat on later ticks.
        Button4.Enabled = True
        Button4_Click(sender, e)
        showtimer.Enabled = False
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub FillByEqlLedNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            ' Same as the other ledger fill, but it uses the second toolbar text box and the
            ' FillByEqlLedName query.
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox1.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        ' With no template chosen, this only prompts and starts BlinkTimer; it does not exit, so
        ' the steps below still run.
        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template, There is a template list in left corner.")
            BlinkTimer.Enabled = True
        End If
        ' Switches to report mode by hiding the grid and filter panels and showing ReportViewer1.
        ' CloseBtn_Click restores these same panels.
        Panel7.Visible = False
        Panel4.Visible = True
        Panel8.Visible = False
        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False

        Panel9.Visible = True
        Panel5.Visible = False
        Panel11.Visible = False
        Dim spath1 = My.Application.Info.DirectoryPath
        Dim SSfilePaths = spath1 & "\StandardStatement.dll"
        Dim PathFilesDelete As String = SSfilePaths
        ' The file is deleted first and then opened for append, so it ends up holding only the
        ' current template name on a single line.
        If IO.File.Exists(PathFilesDelete) Then File.Delete(PathFilesDelete)
        Dim myWritersS As System.IO.StreamWriter
        myWritersS = My.Computer.FileSystem.OpenTextFileWriter(SSfilePaths, True)
        myWritersS.WriteLine(TemplateCmb.Text)
        myWritersS.Close()
        ' The report definition is loaded straight from the template folder, so a name typed into
        ' TemplateCmb must match an existing .rdlc file.
        Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"

        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        ReportViewer1.Dock = DockStyle.Fill

        Dim cp = CompanyTBLBindingSource
        ' Both binding-source filters limit the report's company and title rows to the branch
        ' selected in BranchCombo.
        cp.Filter = "ComBranch = '" & BranchCombo.Text & "'"

        Dim dp = ReportTittleBindingSource
        dp.Filter = "RptBranch = '" & BranchCombo.Text & "'"


        ' The title combines the movement label with the account head. For example, "Ledger" and
        ' "Cash" give "Ledger (Head : Cash)". The period text is the start date, then " To ", then
        ' the end date.
        RptTittleTextBox1.Text = MoveLbl.Text + " (Head : " + AccountNameLBL.Text + ")"
        RptDateFrmAndToTextBox1.Text = StartDate.Text + " To " + EndDate.Text
        RptBranchTextBox1.Text = BranchCombo.Text
        OpeningBalanceTextBox1.Text = OpBal.Text

        ' Validate and EndEdit push the edited text boxes into the current ReportTittle row.
        ' Update then saves that row to the database, so the report reads the new title values.
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        dp.Filter = "RptBranch = '" & BranchCombo.Text & "'"
        ' The filter is applied again after the save, and RefreshReport re-renders the report with
        ' the stored data.
        ReportViewer1.RefreshReport()


    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        StatementLockFrm.ShowDialog()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        ' Any error in this handler, such as no current row or a null cell, jumps to Err and ends
        ' silently. The form is minimised before the voucher form opens.
        On Error GoTo Err
        Me.WindowState = FormWindowState.Minimized
        ' Column 6 holds the voucher type and decides which entry form opens; the first test also
        ' checks column 15 for "Sales". Column 7 must equal the selected branch, or access is
        ' refused. Column 8 is passed to the opened form as TempVcno. Each If is separate, so
        ' every group a row matches opens its own form.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = "Sales" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Cash Memo" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Service Register" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "POS" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Sales Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Local Purchase" Then

            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                MainTransaction2.MdiParent = MdiMainFrm
                ' The sales/purchase form is sized 75 pixels narrower and 125 pixels shorter than
                ' the main MDI window.
                MainTransaction2.Width = CInt(MdiMainFrm.Width - 75)
                MainTransaction2.Height = CInt(MdiMainFrm.Height - 125)
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()

                MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Contra" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Journal" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Opening" Then

            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                Journalfrm3.MdiParent = MdiMainFrm
                Journalfrm3.Show()

                Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If

        End If
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt" Then

            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                RecPayFrm.MdiParent = MdiMainFrm
                RecPayFrm.Show()

                RecPayFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                RecPayFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If

        End If
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "JournalAdv" Then

            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                JournalAdvFrm.MdiParent = MdiMainFrm
                JournalAdvFrm.Show()

                JournalAdvFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                JournalAdvFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If

        End If
Err:
    End Sub

    Private Sub BlinkTimer_Tick(sender As Object, e As EventArgs) Handles BlinkTimer.Tick
        ' Each tick swaps Button7 between black and red. A colour other than those two becomes
        ' black on the next tick.
        If Button7.BackColor = Color.Black Then
            Button7.BackColor = Color.Red
        Else
            Button7.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Colours every grid row by column 12. Val returns 0 for blank or non-numeric text, so those
    ''' rows turn red along with true zeros; all other rows turn yellow.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs)
        Dim Count As Integer = 0
        For Count = 0 To LedgerMainTBLDataGridView.RowCount - 1
            If Val(LedgerMainTBLDataGridView.Rows(Count).Cells(12).Value) = 0 Then
                LedgerMainTBLDataGridView.Rows(Count).DefaultCellStyle.BackColor = Color.Red
            Else
                LedgerMainTBLDataGridView.Rows(Count).DefaultCellStyle.BackColor = Color.Yellow
            End If

        Next
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click

        ExportVisibleColumnsToExcel(LedgerMainTBLDataGridView)
    End Sub

    Private Sub FillByVCNameBranchVcNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVCNameBranchVcNoToolStripButton.Click
        Try
            ' CInt on the invoice-number text throws for empty or non-numeric input. That error is
            ' caught and shown as a message, and nothing is filled.
            Me.TransactionsTBLTableAdapter.FillByVCNameBranchVcNo(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MBranchToolStripTextBox.Text, CInt(MInvNoToolStripTextBox.Text))

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Renders the viewer's LocalReport with the PDF renderer and writes the bytes to outputPath,
    ''' replacing any existing file. It returns True on success. On any exception it shows the error
    ''' and reaches End Function, which returns the default False.
    ''' </summary>
    Private Function ExportReportToPDF(reportViewer As ReportViewer, outputPath As String) As Boolean
        Try
            Dim warnings() As Warning
            Dim streamIds() As String
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim filenameExtension As String = "pdf"

            ' mimeType, encoding, filenameExtension, streamIds and warnings are output arguments
            ' that Render fills in. Only the returned byte array is used.
            Dim bytes() As Byte = reportViewer.LocalReport.Render("PDF", Nothing, mimeType, encoding, filenameExtension, streamIds, warnings)

            File.WriteAllBytes(outputPath, bytes)
            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PDF")
        End Try

    End Function
    Private Sub OpenWhatsAppWithFile(savePath As String)
        Try
            ' The saved path is placed on the clipboard. The chat link below carries only text,
            ' not the file.
            Clipboard.SetText(savePath)

            Dim wb As New WebBrowser()
            Dim phoneNumber As String = "973" ' Include country code if needed
            Dim message As String = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience."

            ' Open WhatsApp with the message
            wb.Navigate("whatsapp://send?phone=" & phoneNumber & "&text=" & message.Replace(" ", "+"))

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Exports whatever report ReportViewer1 currently holds. If no template has been loaded
    ''' through PrintBtn_Click, rendering fails, ExportReportToPDF shows the error, and no chat is
    ''' opened.
    ''' </summary>
    Private Sub SentWhatsAppLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SentWhatsAppLink.LinkClicked

        ' Ensure required folder exists
        Dim baseFolder As String = Application.StartupPath
        Dim folder1 As String = "Documents" ' Name of the top-level folder
        Dim folder2 As String = "Rebate Analysis" ' Name of the subfolder

        ' Ensures Documents\Rebate Analysis exists under the startup folder, creating each level
        ' only when it is missing.
        Dim secondaryFolderPath As String = IO.Path.Combine(baseFolder, folder1)
        If Not Directory.Exists(secondaryFolderPath) Then
            Directory.CreateDirectory(secondaryFolderPath)
        End If

        Dim finalFolderPath As String = IO.Path.Combine(secondaryFolderPath, folder2)
        If Not Directory.Exists(finalFolderPath) Then
            Directory.CreateDirectory(finalFolderPath)
        End If
        If Environment.Is64BitOperatingSystem Then

            Dim txt1 As String = AccountNameLBL.Text
            ' The file name is the account name followed by both dates in dd-MM-yyyy form, joined
            ' by " To ". Re-exporting the same account and period overwrites the earlier PDF.
            Dim txt2 As String = StartDate.Value.ToString("dd-MM-yyyy") & " To " & EndDate.Value.ToString("dd-MM-yyyy")
            Dim combinedFileName As String = txt1 & " " & txt2 & ".pdf"
            Dim savePath As String = IO.Path.Combine(finalFolderPath, combinedFileName)
            ' The chat link opens only when the PDF was written successfully.
            If ExportReportToPDF(ReportViewer1, savePath) Then OpenWhatsAppWithFile(savePath)
        Else
            MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported")
        End If

    End Sub

End Class

End Namespace
