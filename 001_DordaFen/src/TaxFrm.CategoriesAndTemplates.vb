' Drives the tax report screen: it checks the user's permission once, fills grids by date range,
' deletes tax category rows, and previews four kinds of report from RDLC template files. Each
' preview copies the on-screen branch, title, date range and generation time into the ReportTittle
' table. It saves and reloads that table, points a ReportViewer at
' Templates\Reports\<folder>\<name>.rdlc under the application directory, and rewrites a one-line
' file there naming the chosen template. Template menus rename a template to .rdl, open it through
' the shell, then rename it back, or hand off to TemplateImportFrm. The grid CellEnter handlers
' share the selectionshift label and the three grids' selection colours.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    Private Sub TaxFrm_Activated(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Runs once per activation: any error jumps to R02, and the timer is disabled on both paths,
    ''' so the permission check is not repeated.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo R02
        ' Narrows the main form's permission rows to the logged-in user and this report. Single
        ' quotes in the user name are doubled, so a name like O'Neil stays a valid filter literal.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text.Replace("'", "''") & "'and PVoucher ='Tax Report'"
        ' The third column of the current permission row holds the access mode. "Block" closes
        ' this form, and no current row leaves it open.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then Me.Close()
R02:

        Timer1.Enabled = False
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerVoucherTBLDataGridView.DoubleClick

    End Sub
    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Only vouchers from the branch the main form is logged into may be opened. Any other branch
    ''' gets a message instead.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        If BranchCmb.Text = MdiMainFrm.branchlbl.Text Then
            ' Opens the voucher window as an MDI child, 75 pixels narrower and 125 pixels shorter
            ' than the main window.
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' Title and voucher number come from the second and third columns of the clicked row.
            ' They are written after Show, into the already open window.
            MainTransaction2.TittleHead.Text = TransactionsTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TempVcno.Text = TransactionsTBLDataGridView.CurrentRow.Cells(2).Value
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If

    End Sub
    Private Sub TaxFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+Alt+D reveals the three hidden delete buttons for the tax category grids.
        If e.Alt = True AndAlso e.Control = True AndAlso e.KeyCode = Keys.D Then
            Button35.Visible = True
            Button37.Visible = True
            Button38.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected category from the first grid's binding source. Validate and EndEdit
    ''' then commit pending control and row edits before the adapter sends the deletion to the
    ''' database.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        TaxCategoryHeadBindingSource.RemoveCurrent()
        Me.Validate()
        Me.TaxCategoryHeadBindingSource.EndEdit()
        Me.TaxCategoryHeadTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub

    ''' <summary>
    ''' Same delete-and-save sequence as Button35, for the second binding source. It saves through
    ''' the same TaxCategoryHead adapter.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        TaxCategoryHeadBindingSource1.RemoveCurrent()
        Me.Validate()
        Me.TaxCategoryHeadBindingSource1.EndEdit()
        Me.TaxCategoryHeadTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub
    ''' <summary>
    ''' Same delete-and-save sequence, for the third binding source.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        TaxCategoryHeadBindingSource2.RemoveCurrent()
        Me.Validate()
        Me.TaxCategoryHeadBindingSource2.EndEdit()
        Me.TaxCategoryHeadTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub

    Private Sub ProMargDetlBtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Refills the transactions table using the two toolstrip text boxes as the start and end of
    ''' the range. Any exception is shown as a message rather than raised.
    ''' </summary>
    Private Sub FillByMDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMDateRangeToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the ledger voucher table for the range typed in its two toolstrip boxes. Failures
    ''' are reported in a message box.
    ''' </summary>
    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherDateToolStripTextBox.Text, LedSinVoucherDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the profit margin table for the range typed in its two toolstrip boxes. Failures are
    ''' reported in a message box.
    ''' </summary>
    Private Sub FillByDateRangeToolStripButton1_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton1.Click
        Try
            Me.ProfitMarginTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ProfitMarginTBL, PMDateToolStripTextBox.Text, PMDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub ShoprintBtn_Click(sender As Object, e As EventArgs) Handles ShoprintBtn.Click

        ' Without a template name the report path would be just ".rdlc", so the preview stops
        ' here.
        If MSTmpCombo.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If



        ' These text boxes are bound to the ReportTittle table, so the report header values travel
        ' to the template through that table.
        RptBranchTextBox.Text = BranchCmb.Text
        RptTittleTextBox.Text = TittleLable.Text
        RptDateFrmAndToTextBox.Text = DateBTWLBL.Text
        ReportGeneratedAtTextBox.Text = GeneratedATLBL.Text
        ' Commits the copied header values and saves them before reloading. The save runs on the
        ' adapter's existing connection, because the connection string is replaced only
        ' afterwards.
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Switches the adapter to the connection string held on Form1 and refills ReportTittle
        ' from it.
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' For example, selecting "Default" loads <app dir>\Templates\Reports\GCCvat\Default.rdlc.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\GCCvat\" + MSTmpCombo.Text + ".rdlc"
        ReportViewer1.RefreshReport()
        ' The viewer replaces the transactions grid in the same area. Button41 swaps them back.
        ReportViewer1.Dock = DockStyle.Fill
        ReportViewer1.Visible = True
        TransactionsTBLDataGridView.Visible = False

        Dim str As String
        str = My.Application.Info.DirectoryPath
        Dim MFILE As String = str & "\GCCVatDfTR.dll"

        Dim DeleteFile As String = MFILE
        ' The file is deleted before being opened in append mode, so it ends up holding only the
        ' template name just shown.
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim writer As System.IO.StreamWriter
        writer = My.Computer.FileSystem.OpenTextFileWriter(MFILE, True)
        writer.WriteLine(MSTmpCombo.Text)
        writer.Close()
    End Sub
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        ' Returns from the report preview to the transactions grid.
        TransactionsTBLDataGridView.Dock = DockStyle.Fill
        TransactionsTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        ' Button43, Button44 and Button54 each return to the first tab.
        TabControl1.SelectedIndex = 0
    End Sub
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Only the column named "View" opens the sales context menu at the pointer. Any exception here
    ''' is ignored.
    ''' </summary>
    Private Sub TaxCategoryHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TaxCategoryHeadDataGridView.CellContentClick
        Try
            If TaxCategoryHeadDataGridView.Columns(e.ColumnIndex).Name = "View" Then
                SalesContextMenue.Show(MousePosition.X, MousePosition.Y)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any error while reading the current row jumps to RK, leaving selectionshift unchanged but
    ''' still applying the colours.
    ''' </summary>
    Private Sub TaxCategoryHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TaxCategoryHeadDataGridView.CellEnter
        On Error GoTo RK

        ' Both comparisons assign "A", so entering this grid marks selection A whether or not the
        ' row is "Profit Margin Scheme".
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value <> "Profit Margin Scheme" Then selectionshift.Text = "A"
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Profit Margin Scheme" Then selectionshift.Text = "A"

RK:
        ' DarkGoldenrod marks whichever grid was entered last. The other two grids get their own
        ' fixed colours.
        TaxCategoryHeadDataGridView.DefaultCellStyle.SelectionBackColor = Color.DarkGoldenrod
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.RosyBrown
        DataGridView2.DefaultCellStyle.SelectionBackColor = Color.DarkOliveGreen

    End Sub

    ''' <summary>
    ''' Entering the second grid sets selection "B" and moves the DarkGoldenrod highlight to it.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        On Error GoTo RK
        selectionshift.Text = "B"
RK:
        TaxCategoryHeadDataGridView.DefaultCellStyle.SelectionBackColor = Color.DarkSlateGray
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.DarkGoldenrod
        DataGridView2.DefaultCellStyle.SelectionBackColor = Color.DarkOliveGreen
    End Sub

    ''' <summary>
    ''' Opens the menu for the GCCvat template actions at the pointer.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Edits a GCCvat template by renaming it to .rdl, opening it through the shell's file
    ''' association, and then renaming it back to .rdlc.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If MSTmpCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim str As String
        str = My.Application.Info.DirectoryPath

        Dim Source As String = str & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdlc"
        Dim Target As String = str & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdl"

        ' AllDialogs shows the Windows copy and overwrite dialogs. If the user cancels, DoNothing
        ' makes the copy return without raising.
        FileIO.FileSystem.CopyFile(Source, Target, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        ' The .rdlc is removed, so until the rename back runs only the .rdl copy exists.
        Dim DeleteFile As String = Source
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If


        Dim executeFile As String = Target
        ' Opens the .rdl with whatever program the shell associates with that extension.
        Process.Start(executeFile)
        ' MsgBox is modal, so the copy back below runs only after the user dismisses this message.
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If MSTmpCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If


        ' Errors before this line propagate normally. From here, a failure in the copy back or the
        ' delete silently skips to R02.
        On Error GoTo R02
        Dim str1 As String
        str1 = My.Application.Info.DirectoryPath

        ' Reverses the earlier rename: the possibly edited .rdl becomes the .rdlc the preview
        ' loads, and the .rdl is removed.
        Dim Source1 As String = str1 & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdl"
        Dim Target1 As String = str1 & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(Source1, Target1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile1 As String = Source1
        If File.Exists(DeleteFile1) Then
            File.Delete(DeleteFile1)
        End If

R02:

    End Sub

    ''' <summary>
    ''' Opens the import form for the GCCvat folder, closes this form, and clears every SqlClient
    ''' connection pool.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "GCCvat"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Opens the copy dialog modally with the current template name. This form closes only after
    ''' the dialog returns.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "GCC VAT Transactions"
        TemplateCopyFrm.PrecentName.Text = MSTmpCombo.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletes only the .rdlc file of the selected GCCvat template. A .rdl left from an unfinished
    ''' edit stays.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click

        If MSTmpCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        ' On any error, control jumps to R02, so neither the success message nor the close
        ' happens.
        On Error GoTo R02
        Dim str As String
        str = My.Application.Info.DirectoryPath

        Dim Target As String = str & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdlc"

        Dim DeleteFile As String = Target
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        MsgBox("Successfully Deleted.")
        Me.Close()

R02:

    End Sub

    ''' <summary>
    ''' Finishes an edit whose rename back did not happen: copies the .rdl back to .rdlc and deletes
    ''' the .rdl. A missing .rdl makes the copy fail, which skips silently to R02.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If MSTmpCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        On Error GoTo R02

        Dim str1 As String
        str1 = My.Application.Info.DirectoryPath
        Dim Source As String = str1 & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdl"
        Dim Target As String = str1 & "\Templates\Reports\GCCvat\" & MSTmpCombo.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(Source, Target, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile As String = Source
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

R02:
    End Sub

    ''' <summary>
    ''' Same rename, open and rename-back sequence as ReDesignTemplate, for the GCCvatPV folder and
    ''' pvtemplatescmb.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim str As String
        str = My.Application.Info.DirectoryPath

        Dim Source As String = str & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdlc"
        Dim Target As String = str & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdl"
        ' The copy dialogs and cancel handling are the same as for the GCCvat folder.
        FileIO.FileSystem.CopyFile(Source, Target, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile As String = Source
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim executeFile As String = Target
        ' Opens the .rdl through the shell association. The rename back below waits on the
        ' following modal message.
        Process.Start(executeFile)
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If


        ' From here, any failure in the rename back skips silently to R02.
        On Error GoTo R02
        Dim str1 As String
        str1 = My.Application.Info.DirectoryPath

        Dim Source1 As String = str1 & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdl"
        Dim Target1 As String = str1 & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(Source1, Target1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile1 As String = Source1
        If File.Exists(DeleteFile1) Then
            File.Delete(DeleteFile1)
        End If

R02:
    End Sub

    ''' <summary>
    ''' Opens the import form for the GCCvatPV folder, then closes this form and clears the
    ''' connection pools.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "GCCvatPV"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Entering the third grid sets selection "C" and moves the DarkGoldenrod highlight to it.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        On Error GoTo RK
        selectionshift.Text = "C"
RK:
        TaxCategoryHeadDataGridView.DefaultCellStyle.SelectionBackColor = Color.DarkSlateGray
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.RosyBrown
        DataGridView2.DefaultCellStyle.SelectionBackColor = Color.DarkGoldenrod
    End Sub

    ''' <summary>
    ''' Opens the menu for the profit margin template actions at the pointer.
    ''' </summary>
    Private Sub PMSettingLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PMSettingLink.LinkClicked
        ContextMenuStrip3.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Same rename, open and rename-back sequence, for the GCCvatProfitMargin folder and
    ''' PMTemplCombo.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        If PMTemplCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim str As String
        str = My.Application.Info.DirectoryPath

        Dim Source As String = str & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdlc"
        Dim Target As String = str & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdl"
        FileIO.FileSystem.CopyFile(Source, Target, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile As String = Source
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim executeFile As String = Target
        ' The following MsgBox holds the rename back until the user dismisses it.
        Process.Start(executeFile)
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If PMTemplCombo.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If


        ' From here, any failure in the rename back skips silently to R02.
        On Error GoTo R02
        Dim str1 As String
        str1 = My.Application.Info.DirectoryPath

        Dim Source1 As String = str1 & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdl"
        Dim Target1 As String = str1 & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(Source1, Target1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile1 As String = Source1
        If File.Exists(DeleteFile1) Then
            File.Delete(DeleteFile1)
        End If

R02:
    End Sub

    ''' <summary>
    ''' Opens the import form for the GCCvatProfitMargin folder, then closes this form and clears
    ''' the connection pools.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "GCCvatProfitMargin"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Profit margin preview. It uses the same ReportTittle save-and-reload steps as ShoprintBtn,
    ''' with the PM labels as header values.
    ''' </summary>
    Private Sub PMPrintViewBtn_Click(sender As Object, e As EventArgs) Handles PMPrintViewBtn.Click

        If PMTemplCombo.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        RptBranchTextBox.Text = BranchCmb.Text
        RptTittleTextBox.Text = PMTittle.Text
        RptDateFrmAndToTextBox.Text = PMDateBetween.Text
        ReportGeneratedAtTextBox.Text = PMGenerateAT.Text
        Me.Validate()

        ' Saves on the current connection before switching to Form1's connection string and
        ' refilling.
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' Loads the chosen template from the GCCvatProfitMargin folder into ReportViewer3, which
        ' then covers the profit margin grid.
        ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\GCCvatProfitMargin\" + PMTemplCombo.Text + ".rdlc"
        ReportViewer3.RefreshReport()
        ReportViewer3.Dock = DockStyle.Fill
        ReportViewer3.Visible = True
        ProfitMarginTBLDataGridView.Visible = False

        Dim str As String
        str = My.Application.Info.DirectoryPath
        Dim MFILE As String = str & "\GCCvatPMDef.dll"

        Dim DeleteFile As String = MFILE
        ' Delete then append leaves GCCvatPMDef.dll holding just the profit margin template name.
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim writer As System.IO.StreamWriter
        writer = My.Computer.FileSystem.OpenTextFileWriter(MFILE, True)
        writer.WriteLine(PMTemplCombo.Text)
        writer.Close()
    End Sub

    Private Sub PMGridBtn_Click(sender As Object, e As EventArgs) Handles PMGridBtn.Click
        ' Returns from the profit margin preview to its grid.
        ProfitMarginTBLDataGridView.Dock = DockStyle.Fill
        ProfitMarginTBLDataGridView.Visible = True
        ReportViewer3.Visible = False
    End Sub

    ''' <summary>
    ''' Moves to the fifth tab and builds the summary header from the pickers. The date line reads
    ''' "Date Between : " + first picker text + " To " + second picker text, each in that picker's
    ''' display format.
    ''' </summary>
    Private Sub PrintSummaryBTN_Click(sender As Object, e As EventArgs) Handles PrintSummaryBTN.Click
        TabControl1.SelectedIndex = 4
        SMRtittle.Text = "VAT Analysis Report Summary"
        SMRdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text
        SMRgeneratedat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text
        ' Reuses the summary preview handler, so the header labels set above are used. An empty
        ' template choice still shows its prompt after the tab switch.
        SMRprv_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Summary preview, with the same header save-and-reload steps as the other previews.
    ''' ReportViewer4's docking and visibility are left as they are.
    ''' </summary>
    Private Sub SMRprv_Click(sender As Object, e As EventArgs) Handles SMRprv.Click

        If SMRtemplatecmb.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        RptBranchTextBox.Text = BranchCmb.Text
        RptTittleTextBox.Text = SMRtittle.Text
        RptDateFrmAndToTextBox.Text = SMRdatebetween.Text
        ReportGeneratedAtTextBox.Text = SMRgeneratedat.Text
        Me.Validate()

        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Switches to Form1's connection string after the save and refills ReportTittle from it.
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' Loads the chosen template from the GCCvatSummary folder.
        ReportViewer4.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\GCCvatSummary\" + SMRtemplatecmb.Text + ".rdlc"
        ReportViewer4.RefreshReport()

        Dim str As String
        str = My.Application.Info.DirectoryPath
        Dim MFILE As String = str & "\GCCvatSummaryDef.dll"

        Dim DeleteFile As String = MFILE
        ' Delete then append leaves GCCvatSummaryDef.dll holding only the summary template name.
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim writer As System.IO.StreamWriter
        writer = My.Computer.FileSystem.OpenTextFileWriter(MFILE, True)
        writer.WriteLine(SMRtemplatecmb.Text)
        writer.Close()
    End Sub

    ''' <summary>
    ''' Opens the menu for the summary template actions at the pointer.
    ''' </summary>
    Private Sub SMRlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SMRlink.LinkClicked
        ContextMenuStrip4.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Opens the import form for the GCCvatSummary folder, then closes this form and clears the
    ''' connection pools.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "GCCvatSummary"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Same rename, open and rename-back sequence, for the GCCvatSummary folder and SMRtemplatecmb.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        If SMRtemplatecmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim str As String
        str = My.Application.Info.DirectoryPath

        Dim Source As String = str & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdlc"
        Dim Target As String = str & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdl"
        FileIO.FileSystem.CopyFile(Source, Target, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile As String = Source
        If File.Exists(DeleteFile) Then
            File.Delete(DeleteFile)
        End If

        Dim executeFile As String = Target
        Process.Start(executeFile)
        ' Modal; the rename back below waits until the user dismisses it.
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If SMRtemplatecmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If


        ' From here, any failure in the rename back skips silently to R02.
        On Error GoTo R02
        Dim str1 As String
        str1 = My.Application.Info.DirectoryPath

        Dim Source1 As String = str1 & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdl"
        Dim Target1 As String = str1 & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(Source1, Target1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        Dim DeleteFile1 As String = Source1
        If File.Exists(DeleteFile1) Then
            File.Delete(DeleteFile1)
        End If

R02:
    End Sub

    ''' <summary>
    ''' Returns from the summary tab to the first tab.
    ''' </summary>
    Private Sub SMRback_Click(sender As Object, e As EventArgs) Handles SMRback.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        ' Panel16 is shown exactly while CheckBox6 is checked.
        If CheckBox6.Checked = True Then
            Panel16.Visible = True
        ElseIf CheckBox6.Checked = False Then
            Panel16.Visible = False
        End If
    End Sub
End Class
