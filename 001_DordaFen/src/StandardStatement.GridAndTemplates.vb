' Runs the grid, report and template actions of the standard account statement form.
' Double-clicking a ledger row opens the voucher form that matches the row's voucher type, but
' only when both the main window's branch and the row's branch match the form's selected branch.
' The show button writes the report header boxes back to the ReportTittle table and then renders
' the chosen .rdlc template from the Templates\Reports\StatementOfAccountsStd folder in
' ReportViewer1. The close button first leaves the report and returns to the grid, and closes the
' form only on a second press. The template menu items work by copying files between the .rdlc and
' .rdl names in that one folder.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class StandardStatement
    Inherits Form

    ''' <summary>
    ''' Sends the double-clicked row to a voucher form. Cell 6 holds the voucher type, cell 7 the
    ''' branch, cell 8 the voucher number and cell 15 the source. Each later If block is checked on
    ''' its own, so one row could match more than one block.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick
        ' The outer gate compares the form's branch with the main window's branch. A statement
        ' loaded for another branch never opens a voucher and only shows the branch message.
        If BranchCombo.Text = MdiMainFrm.branchlbl.Text Then
            ' Any runtime error in the dispatch jumps to L0 and ends the handler with no message.
            ' This includes a missing current row and a DBNull cell compared with a string.
            On Error GoTo L0
            ' The statement is minimized as soon as the gate passes, even when the row's type
            ' matches none of the blocks below.
            Me.WindowState = FormWindowState.Minimized
            ' Trading vouchers all go to MainTransaction2. They are picked by a source of "Sales"
            ' in cell 15, or by one of the listed types in cell 6.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = "Sales" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Cash Memo" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Service Register" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "POS" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Sales Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Local Purchase" Then
                ' MainTransaction2 is the single default instance, so a voucher already open in it
                ' would have its title and number overwritten. The user is asked to close it
                ' first.
                If MainTransaction2.Visible Then
                    MsgForm.MsgLabel.Text = "Please close transaction voucher."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' Even inside the right statement branch, each row carries its own branch in
                    ' cell 7, and that branch must match too.
                    If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                        MainTransaction2.MdiParent = MdiMainFrm
                        MainTransaction2.Width = MdiMainFrm.Width - 75
                        MainTransaction2.Height = MdiMainFrm.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        ' Show runs before the title and voucher number are written. The form
                        ' receives both values only after it is already visible.
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                    Else
                        MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                End If
            End If
            ' Contra, journal and opening vouchers open in Journalfrm3, with the same branch check
            ' and the same title and voucher-number hand-off.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Contra" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Journal" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Opening" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    Journalfrm3.MdiParent = MdiMainFrm
                    Journalfrm3.Show()
                    Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
            ' Plain payment and receipt vouchers go to RecPayFrm. The party versions go to
            ' RecPayPartyFrm in the next block, because their exact cell 6 text differs.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    RecPayFrm.MdiParent = MdiMainFrm
                    RecPayFrm.Show()
                    RecPayFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    RecPayFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment (Suppliers)" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt (Customers)" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    RecPayPartyFrm.MdiParent = MdiMainFrm
                    RecPayPartyFrm.Show()
                    RecPayPartyFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    RecPayPartyFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
            ' A "JournalAdv" voucher is matched on its exact text and opens JournalAdvFrm.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "JournalAdv" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    JournalAdvFrm.MdiParent = MdiMainFrm
                    JournalAdvFrm.Show()
                    JournalAdvFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    JournalAdvFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
L0:
        Else
            MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
            MsgForm.Show()
            MsgForm.TopMost = True
        End If
    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Builds and shows the report for the chosen template. If no template is selected, it warns
    ''' the user and returns before anything changes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If TemplateCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Swaps the layout from grid to report. It stops the blink timer and hides the total
        ' button and the grid.
        BlinkTimer.Enabled = False
        TotalBtn.Visible = False
        Panel7.Visible = True
        Panel4.Visible = True
        Panel8.Visible = False
        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        ' Saves the chosen template name to StandardStatement.dll in the application folder. The
        ' old file is deleted first, so opening in append mode still leaves only this one line.
        Dim applicationFolder As String = My.Application.Info.DirectoryPath
        Dim tempname As String = applicationFolder & "\StandardStatement.dll"
        Dim report_name1 As String = tempname
        If System.IO.File.Exists(report_name1) = True Then
            System.IO.File.Delete(report_name1)
        End If
        Dim out As StreamWriter
        out = My.Computer.FileSystem.OpenTextFileWriter(tempname, True)
        out.WriteLine(TemplateCmb.Text)
        out.Close()
        ' For example, a template named Classic resolves to <app
        ' folder>\Templates\Reports\StatementOfAccountsStd\Classic.rdlc.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\StatementOfAccountsStd\" + TemplateCmb.Text + ".rdlc"
        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        ReportViewer1.Dock = DockStyle.Fill
        ' Both binding sources are narrowed to the selected branch, so the company and title rows
        ' the report reads belong to that branch.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
        ' Fills the report header boxes: the title plus the account head in brackets, the date
        ' range as "start To end", the branch, and the opening balance.
        RptTittleTextBox1.Text = MoveLbl.Text + " (Head : " + AccountNameLBL.Text + ")"
        RptDateFrmAndToTextBox1.Text = StartDate.Text & " To " & EndDate.Text
        RptBranchTextBox1.Text = BranchCombo.Text
        OpeningBalanceTextBox1.Text = OpBal.Text
        ' Validate commits the value of the focused control before the boxes are read into the
        ' row.
        Me.Validate()
        ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
        ' is put in edit first, or Mono refreshes every box from it on the first value written.
        TryCast(ReportTittleBindingSource.Current, DataRowView)?.BeginEdit()
        WriteBoundBoxes(Me, ReportTittleBindingSource)
        ' EndEdit closes the edit that was opened above. Update then writes the changed
        ' ReportTittle row to the database before the report is refreshed.
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        ' The branch filter is set again after the save, so the report reads the selected branch's
        ' title row.
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub

    ''' <summary>
    ''' Shows or hides grid columns 1 to 3 together with the reconciliation controls, StatusUpdBtn
    ''' and CheckBox3. Ctrl+E needs this box checked as well.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            LedgerMainTBLDataGridView.Columns(1).Visible = True
            LedgerMainTBLDataGridView.Columns(2).Visible = True
            LedgerMainTBLDataGridView.Columns(3).Visible = True
            StatusUpdBtn.Visible = True
            CheckBox3.Visible = True
        Else
            LedgerMainTBLDataGridView.Columns(1).Visible = False
            LedgerMainTBLDataGridView.Columns(2).Visible = False
            LedgerMainTBLDataGridView.Columns(3).Visible = False
            StatusUpdBtn.Visible = False
            CheckBox3.Visible = False
        End If
    End Sub

    Private Sub StatusUpdBtn_Click(sender As Object, e As EventArgs) Handles StatusUpdBtn.Click
        ' Cell 16 of the current row goes to StatementRecon; with no current row there is nothing to reconcile.
        If LedgerMainTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' StatementRecon is shown as the single top-most instance. The ID it receives replaces any
        ' ID already in it.
        StatementRecon.IDTxt.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(16).Value
        StatementRecon.Show()
        StatementRecon.TopMost = True
    End Sub

    ''' <summary>
    ''' Ctrl+E works as a shortcut for StatusUpdBtn, but only while the reconciliation controls are
    ''' shown.
    ''' </summary>
    Private Sub AccountHeadRptFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.E And CheckBox2.Checked = True Then
            StatusUpdBtn_Click(sender, e)
        End If
    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Checks the permission once and then switches off. The main window's permission list is
    ''' filtered to this user and the "Statement Of Accounts" voucher, and a "Block" value in cell 2
    ''' closes the form.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Statement Of Accounts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            ' Connection pools are cleared whenever the form is closed here, by the close button
            ' and by the template import.
            SqlConnection.ClearAllPools()
        End If
        ' Runs even after Me.Close, so the check never repeats.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' When all branches are chosen, the branch combo is locked so no single branch can be picked.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This and the other FillBy buttons run a designer-made query with the toolstrip text as
    ''' parameters. Any error is only shown in a message box.
    ''' </summary>
    Private Sub FillByLedLedgerNameStatementToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameStatementToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameStatement(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedgerToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedgerToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedger(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedDateToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox2.Text, LedBranchToolStripTextBox1.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedLedgerNameLedDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedDateRangeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox3.Text, LedDateToolStripTextBox1.Text, LedDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the import form with the key "statementstd" and closes this statement. Templates added
    ''' by the import only appear after the form is opened again.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "statementstd"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Deletes the selected template's .rdlc file.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' If the delete fails, the error jumps to label 2. The success message is then skipped
            ' and the form stays open.
            On Error GoTo 2
            Dim applicationFolder As String = My.Application.Info.DirectoryPath
            Dim tempname As String = applicationFolder & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
            Dim report_name1 As String = tempname
            File.Delete(report_name1)
            MsgForm.MsgLabel.Text = "Successfully Deleted."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
2:
        End If
    End Sub


    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' Passes the current template name to the copy form and closes this one. An empty name is
        ' passed unchecked.
        TemplateCopyFrm.TittleHead.Text = "Copy Standard Statement Templates"
        TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' MousePosition gives screen coordinates, so the template menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the template for editing. The .rdlc is copied to a .rdl of the same name, the .rdlc is
    ''' deleted, and the .rdl is opened with the program the system associates with that extension.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim applicationFolder As String = My.Application.Info.DirectoryPath
            Dim tempname As String = applicationFolder & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
            Dim newname1 As String = applicationFolder & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
            ' With AllDialogs, an existing target brings up the system overwrite prompt. With
            ' DoNothing, cancelling that prompt skips the copy without throwing.
            FileIO.FileSystem.CopyFile(tempname, newname1, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim report_name1 As String = tempname
            File.Delete(report_name1)
            Dim Report As String
            Dim Filepath As String
            Report = newname1
            Filepath = Report
            ' Process.Start returns at once. The code below runs while the designer may still be
            ' open.
            Diagnostics.Process.Start(Filepath)
            MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show."
            MsgForm.Show()
            MsgForm.TopMost = True
            ' TemplateCmb.Text has not changed since the check above, so only the Else branch runs
            ' here.
            If TemplateCmb.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Select A Template"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                ' Errors are trapped only from this point. A failure in the first copy, the delete
                ' or the launch above still raises to the caller.
                On Error GoTo 2
                Dim applicationFolder1 As String = My.Application.Info.DirectoryPath
                ' Copies the .rdl back to the .rdlc name and deletes the .rdl, so the template is
                ' again found by the show button's .rdlc path.
                Dim tempname1 As String = applicationFolder1 & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
                Dim newname As String = applicationFolder1 & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(tempname1, newname, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                Dim report_name As String = tempname1
                File.Delete(report_name)
2:
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the edited .rdl back to its .rdlc name and deletes the .rdl. If there is no .rdl, the
    ''' error jumps to label 2 and nothing changes.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            On Error GoTo 2
            Dim applicationFolder As String = My.Application.Info.DirectoryPath
            Dim tempname As String = applicationFolder & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdl"
            Dim newname As String = applicationFolder & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(tempname, newname, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim report_name As String = tempname
            File.Delete(report_name)
2:
        End If
    End Sub

    Private Sub FillByLedNameAnyWhereToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedNameAnyWhereToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedNameAnyWhere(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' SerchTimer turns itself off on its first tick, so each enabling gives exactly one tick.
    ''' </summary>
    Private Sub SerchTimer_Tick(sender As Object, e As EventArgs) Handles SerchTimer.Tick
        SerchTimer.Enabled = False
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Closing works in two steps. From the report view it restores the grid and its panels, and
    ''' only from the grid view does it close the form.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        If ReportViewer1.Visible = True Then
            Panel8.Visible = True
            TotalBtn.Visible = False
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

    Private Sub TotalBtn_Click(sender As Object, e As EventArgs) Handles TotalBtn.Click

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    ''' <summary>
    ''' Disables Button4 while the LedgerHead picker is open. VCTemp is set to "Ledgers" on the main
    ''' window before the picker is shown.
    ''' </summary>
    Private Sub LedgerSelectBtn_Click(sender As Object, e As EventArgs) Handles LedgerSelectBtn.Click
        Button4.Enabled = False
        MdiMainFrm.VCTemp.Text = "Ledgers"
        LedgerHead.Show()
        LedgerHead.TopMost = True
    End Sub

    ''' <summary>
    ''' Fires once per enabling. It re-enables Button4 and runs its click handler, then turns itself
    ''' off.
    ''' </summary>
    Private Sub showtimer_Tick(sender As Object, e As EventArgs) Handles showtimer.Tick
        Button4.Enabled = True
        Button4_Click(sender, e)
        showtimer.Enabled = False
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub FillByEqlLedNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
