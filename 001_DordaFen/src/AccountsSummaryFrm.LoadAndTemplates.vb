' The form fills several accounting tables from the connection string in Form1's DTConText box,
' lists the report layouts found in the AccountsSummary templates folder, and renders the chosen
' layout in ReportViewer1. To show a report, the code records the layout name in a file beside the
' program and filters company and title rows to the selected branch. It then writes the date range
' and branch into the bound title boxes and saves that row before refreshing the viewer. Template
' menu items rename layouts between .rdlc and .rdl, delete them, or hand off to copy and import
' forms. The Load handler must run first, since it fills the tables the binding sources filter.
Imports DordaFen.DordaFenDBDataSet
Imports DordaFen.DordaFenDBDataSetTableAdapters
Imports System.Data.SqlClient

Partial Public Class AccountsSummaryFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate commits the focused control, EndEdit pushes pending binding edits into the row, and
    ''' only then can UpdateAll see the change; skipping EndEdit would leave the current row's edit
    ''' out of the save.
    ''' </summary>
    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ''' <summary>
    ''' Each adapter gets the shared connection string before its Fill, so every table is read from
    ''' the database Form1 points at rather than the designer's connection.
    ''' </summary>
    Private Sub StatementAllStd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        Me.LedgerAllMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerAllMainTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerAllMain)

        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)

        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' The combo is bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the branches.
        BranchCombo.DisplayMember = "BranchName"
        BranchCombo.DataSource = BranchHeadTblBindingSource

        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        ' Cleared first so the list holds only the files found on this load.
        Me.ComboBox2.Items.Clear()

        ''''Add Layout Items To Combobox'''''
        Dim ReportPath As String = Environment.CurrentDirectory & "\Templates\Reports\AccountsSummary"

        ' GetFiles throws if the folder is absent and returns every file regardless of extension,
        ' so a layout left as .rdl after a redesign is listed under the same name as an .rdlc. The
        ' list is read from the current working directory, while showing and the template menu
        ' build paths from the application folder; the two agree when the program runs from its
        ' own folder.
        Dim files As String() = System.IO.Directory.GetFiles(ReportPath)
        For Each fileName As String In files
            Dim filename2 As String = System.IO.Path.GetFileNameWithoutExtension(fileName)

            ComboBox2.Items.Add(filename2)
        Next


        ' The first source is limited to cash-or-bank ledger heads, the second to Employee
        ' ledgers.
        LedgerHeadTblBindingSource.Filter = "LedAccountSpecific ='CashOrBank'"
        LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"
    End Sub

    ''' <summary>
    ''' Column 3 is chosen by position, so reordering the grid's columns changes which column this
    ''' shows and hides.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs)
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
            LedgerAllMainDataGridView.Columns(3).Visible = True
        Else
            BranchCombo.Enabled = True
            LedgerAllMainDataGridView.Columns(3).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' While a report is shown, Close acts as Back and returns to the grid; the form closes only
    ''' when the viewer is hidden.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        If ReportViewer1.Visible = True Then
            logopnl.Visible = False
            LedgerAllMainDataGridView.Visible = True
            ReportViewer1.Visible = False
            Panel13.Visible = False
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Panel11_Paint(sender As Object, e As PaintEventArgs) Handles Panel11.Paint
    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' The template actions menu opens at the cursor's screen position.
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub Panel9_Paint(sender As Object, e As PaintEventArgs) Handles Panel9.Paint
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template"
            MsgForm.Show()
            MsgForm.TopMost = True

        Else
            logopnl.Visible = False
            LedgerAllMainDataGridView.Visible = False
            ReportViewer1.Visible = True

            Dim AppRootPath As String
            AppRootPath = My.Application.Info.DirectoryPath
            ' The .dll file is plain text holding the chosen layout name. It is deleted first
            ' because the writer opens in append mode, so each show leaves exactly one line;
            ' choosing "Classic" leaves "Classic" and a line break.
            Dim RptFilePath = AppRootPath & "\AccountsSummary.dll"
            Dim appdelet = RptFilePath
            If IO.File.Exists(appdelet) Then
                IO.File.Delete(appdelet)
            End If

            Dim LayFile As IO.StreamWriter
            LayFile = My.Computer.FileSystem.OpenTextFileWriter(RptFilePath, True)
            LayFile.WriteLine(ComboBox2.Text)
            LayFile.Close()

            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"

            ' Quotes are doubled for the DataView filter, so a branch named St. Mary's becomes
            ' 'St. Mary''s'.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

            ' The date range and branch go into the bound title boxes so the save below stores
            ' them on the branch's title row, where the report reads them.
            RptDateFrmAndToTextBox.Text = StartDate.Text & " To " & EndDate.Text
            RptBranchTextBox.Text = BranchCombo.Text

            Me.Validate()
            ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
            ' is put in edit first, or Mono refreshes every box from it on the first value written.
            TryCast(ReportTittleBindingSource.Current, DataRowView)?.BeginEdit()
            WriteBoundBoxes(Me, ReportTittleBindingSource)
            Me.ReportTittleBindingSource.EndEdit()
            ' Only the ReportTittle table is written back here; other tables' changes stay
            ' unsaved.
            Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

            ' The branch filter is set again after the save, so the title source still shows only
            ' that branch's rows when the report is drawn.
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

            Dim rptview = ReportViewer1
            ' Re-renders with the new ReportPath and the filtered data.
            rptview.RefreshReport()
        End If
    End Sub

    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The layout is renamed to .rdl by copy-then-delete and opened with its associated program.
    ''' Process.Start does not wait for that program, so the nested block copies the .rdl back to
    ''' .rdlc right away.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim AppRootPath As String
            AppRootPath = My.Application.Info.DirectoryPath

            Dim CpyFile = AppRootPath + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"
            Dim NewFile = AppRootPath + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdl"
            ' AllDialogs shows the shell's progress and overwrite prompts. With DoNothing, a
            ' cancelled copy does not raise an exception. FileIO.FileSystem copies here under
            ' Mono too, where My.Computer.FileSystem takes this overload's file for a folder.
            FileIO.FileSystem.CopyFile(CpyFile, NewFile, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim DelFile = CpyFile
            IO.File.Delete(DelFile)

            Dim redesignedfile = NewFile
            Process.Start(redesignedfile)

            MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. "
            MsgForm.Show()
            MsgForm.TopMost = True

            If ComboBox2.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Select A Template"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                ' From here, any error jumps to myerror and the handler ends with no message.
                On Error GoTo myerror
                Dim AppRootPath2 As String
                AppRootPath2 = My.Application.Info.DirectoryPath

                Dim CpyFile2 = AppRootPath2 + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdl"
                Dim NewFile2 = AppRootPath2 + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"
                FileIO.FileSystem.CopyFile(CpyFile2, NewFile2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Dim DelFile2 = CpyFile2
                IO.File.Delete(DelFile2)
            End If
myerror:
        End If
    End Sub

    Private Sub ImportNewTemplatesFromStoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportNewTemplatesFromStoreToolStripMenuItem.Click
    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click

        ' The import form becomes an MDI child and is told the category through linkhead before
        ' this form closes; ClearAllPools then closes idle pooled connections.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "AccountsSummary"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' The copy form receives the category and the selected layout name before this form
        ' closes.
        TemplateCopyFrm.TittleHead.Text = "AccountsSummary"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' An error such as a missing or locked file skips to myerror, so neither the success
            ' message nor the close happens.
            On Error GoTo myerror
            Dim AppRootPath As String
            AppRootPath = My.Application.Info.DirectoryPath

            ' Only the .rdlc is removed; an .rdl of the same name is left in the folder and still
            ' listed.
            Dim DelFile = AppRootPath + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"
            Dim DelFileTC = DelFile
            IO.File.Delete(DelFileTC)
            MsgForm.MsgLabel.Text = "Successfully Deleted."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
myerror:
        End If
    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' Turns a redesigned .rdl back into the .rdlc that showing a report loads. If no .rdl
            ' exists, the copy fails and the jump to myerror ends the handler quietly.
            On Error GoTo myerror
            Dim AppRootPath As String
            AppRootPath = My.Application.Info.DirectoryPath

            Dim CpyFile = AppRootPath + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdl"
            Dim NewFile = AppRootPath + "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"
            FileIO.FileSystem.CopyFile(CpyFile, NewFile, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim DelFile = CpyFile
            IO.File.Delete(DelFile)
myerror:
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This follows the same steps as Button12 and also shows Panel13. It does not first check for
    ''' an empty template name.
    ''' </summary>
    Private Sub PrintBtn_Click_1(sender As Object, e As EventArgs) Handles PrintBtn.Click
        logopnl.Visible = False
        LedgerAllMainDataGridView.Visible = False
        ReportViewer1.Visible = True

        Panel13.Visible = True

        Dim AppRootPath As String
        AppRootPath = My.Application.Info.DirectoryPath
        ' This is the same layout-name file Button12 writes, emptied and rewritten with one line.
        Dim RptFilePath = AppRootPath & "\AccountsSummary.dll"
        Dim appdelet = RptFilePath
        If IO.File.Exists(appdelet) Then
            IO.File.Delete(appdelet)
        End If

        Dim LayFile As IO.StreamWriter
        LayFile = My.Computer.FileSystem.OpenTextFileWriter(RptFilePath, True)
        LayFile.WriteLine(ComboBox2.Text)
        LayFile.Close()

        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\AccountsSummary\" + ComboBox2.Text + ".rdlc"

        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

        RptDateFrmAndToTextBox.Text = StartDate.Text & " To " & EndDate.Text
        RptBranchTextBox.Text = BranchCombo.Text

        Me.Validate()
        ' As in Button12, the bound boxes are written into the row first for Mono.
        TryCast(ReportTittleBindingSource.Current, DataRowView)?.BeginEdit()
        ' The row is already in edit, so writing the bound boxes changes its values without Mono
        ' refreshing the boxes from it.
        WriteBoundBoxes(Me, ReportTittleBindingSource)
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        ' The branch filter is set again after the save, as in Button12, before the viewer draws.
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

        Dim rptview = ReportViewer1
        rptview.RefreshReport()
    End Sub

    Private Sub LedgerAllMainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerAllMainDataGridView.CellContentClick

    End Sub

End Class
