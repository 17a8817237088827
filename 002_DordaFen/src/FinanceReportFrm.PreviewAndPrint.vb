' Builds the finance report form's output. It appends liability and grand-total summary rows to
' the balance sheet grid. It loads RDLC templates into three report viewers and saves each chosen
' template name as one line in a file beside the executable. It lets the user edit a template
' outside the program by renaming it between .rdlc and .rdl. Entering a row of the trial balance
' or profit and loss grid refills the ledger grid for that row's ledger and recomputes a running
' balance from OpeningBalLBL. BalanceTotal enables Panel2, which gates that drill-down, and the
' statement viewer reuses OpeningBalLBL and can be saved as PDF.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Derives the liability figures as whatever is left of the grid-wide column totals after
    ''' assets and equity are taken out. It then appends a labelled block of rows and finishes by
    ''' calling BalanceTotal. AssetDrTxt, AssetCrTxt, EquityDrTxt and EquityCrTxt must already hold
    ''' numbers, because CDbl throws on text that does not convert.
    ''' </summary>
    Private Sub BSLIABILITIES()
        Dim y As String
        ' QR is declared as String but is used as a running total of column 6 across every grid
        ' row, and is converted back with CDbl below.
        Dim QR As String = 0
        For I As Integer = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            QR += BalanceSheetVerticalTBLDataGridView.Rows(I).Cells(6).Value
        Next
        y = QR
        ' Liability Dr is the column 6 total minus asset Dr plus equity Dr. For example, with a
        ' column total of 10000, AssetDr of 6000 and EquityDr of 1500, the result is 10000 - 7500
        ' = 2500.
        LiabilityDrTxt.Text = CDbl(y) - (CDbl(AssetDrTxt.Text) + CDbl(EquityDrTxt.Text))

        Dim x As String
        Dim QR1 As String = 0
        For I As Integer = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            QR1 += BalanceSheetVerticalTBLDataGridView.Rows(I).Cells(7).Value
        Next
        x = QR1
        LiabilityCrTxt.Text = CDbl(x) - (CDbl(AssetCrTxt.Text) + CDbl(EquityCrTxt.Text))

        ' Each new row comes from AddNew on the binding source, and the following line writes to
        ' CurrentRow, so it relies on that row being current after the MonoGrid.SelectNewRow call.
        ' Only column 2 is filled on these label rows.
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "TOTAL LIABILITIES"
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Dr : " & CDbl(Me.LiabilityDrTxt.Text)
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total Cr : " & CDbl(Me.LiabilityCrTxt.Text)

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        ' & binds more loosely than -, so the subtraction runs first. With Dr 2500 and Cr 900, the
        ' cell reads "     Total : 1600".
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "     Total : " & CDbl(Me.LiabilityDrTxt.Text) - CDbl(Me.LiabilityCrTxt.Text)

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        ' The grand total is appended only after the liability rows, so it comes last in the grid.
        BalanceTotal()
    End Sub
    ''' <summary>
    ''' Sums columns 6 and 7 over all current rows, including the summary rows just appended, and
    ''' writes those sums into a TOTAL row framed by blank rows. Enabling Panel2 and Panel3 at the
    ''' end is what lets the CellEnter handlers below load ledger details.
    ''' </summary>
    Private Sub BalanceTotal()
        Dim x As String
        Dim QR1 As String = 0
        For I As Integer = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            QR1 += BalanceSheetVerticalTBLDataGridView.Rows(I).Cells(6).Value
        Next
        x = QR1

        Dim y As String
        Dim QR2 As String = 0
        For I As Integer = 0 To BalanceSheetVerticalTBLDataGridView.RowCount - 1
            QR2 += BalanceSheetVerticalTBLDataGridView.Rows(I).Cells(7).Value
        Next
        y = QR2

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "                         TOTAL"
        ' Only this row carries values in columns 6 and 7. Every label row above it leaves those
        ' cells untouched.
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(6).Value = x
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(7).Value = y

        MonoGrid.SelectNewRow(BalanceSheetVerticalTBLDataGridView, BalanceSheetVerticalTBLBindingSource.AddNew())
        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells(2).Value = "   "
        Panel2.Enabled = True
        Panel3.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the chosen trial balance template in ReportViewer1. For a template named "Classic",
    ''' the path resolves to the executable folder\Templates\Reports\TrialBalance\Classic.rdlc. The
    ''' name is saved only after every earlier step has returned without an exception.
    ''' </summary>
    Private Sub pvtemplatepreviewbtn_Click(sender As Object, e As EventArgs) Handles pvtemplatepreviewbtn.Click

        Try
            ' Ensure a template is selected
            If String.IsNullOrWhiteSpace(pvtemplatescmb.Text) Then
                MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            With ReportViewer1
                .Visible = True
                .Dock = DockStyle.Fill
            End With
            ' Use System.IO.Path.Combine for safe path resolution
            Dim reportFullPath As String = System.IO.Path.Combine({My.Application.Info.DirectoryPath, "Templates", "Reports", "TrialBalance", pvtemplatescmb.Text & ".rdlc"})
            ' Set the report path in ReportViewer1
            ReportViewer1.LocalReport.ReportPath = reportFullPath
            ' Refresh the report viewer
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ' The chosen name is stored next to the executable, beside the templates.
            Dim path As String = My.Application.Info.DirectoryPath
            Dim filename As String = System.IO.Path.Combine(path, "TBTemplateName.dll")

            ' Passing False to the writer overwrites the file, so it always holds just the latest
            ' template name on one line.
            Using sw As StreamWriter = New StreamWriter(filename, False)
                sw.WriteLine(pvtemplatescmb.Text)
            End Using

        Catch ex As Exception
            ' Any failure in loading or saving is reported here instead of leaving the handler.
            MessageBox.Show("An error occurred while loading the template: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub pttempsettlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked
        ' MousePosition is in screen coordinates, and this is also what ContextMenuStrip.Show(x,
        ' y) expects, so the template menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub
    ''' <summary>
    ''' Loads the ledger entries for the trial balance row the user enters and rebuilds a running
    ''' balance for them. Nothing loads until Panel2 is enabled (BalanceTotal does this), and rows
    ''' whose column 8 ledger name is null or blank are skipped.
    ''' </summary>
    Private Sub AccTBtblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles AccTBtblDataGridView.CellEnter
        LedgerMainTBLDataGridView.Visible = True
        If Panel2.Enabled = True Then
            If AccTBtblDataGridView.CurrentRow IsNot Nothing AndAlso AccTBtblDataGridView.CurrentRow.Cells(8).Value IsNot Nothing Then
                If AccTBtblDataGridView.CurrentRow.Cells(8).Value.ToString.Trim <> "" Then
                    Dim loadLedger As String = AccTBtblDataGridView.CurrentRow.Cells(8).Value.ToString.Trim()
                    ' The adapter's connection string is taken from Form1's DTConText text each
                    ' time, before the fill runs.
                    LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Fills LedgerMainTBL with only this ledger's entries between StartDate and
                    ' EndDate, replacing what the grid showed for the previously entered row.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, loadLedger, StartDate.Value, EndDate.Value)
                    If AllCheck.Checked = False Then
                        ' The branch name is placed directly inside the quoted filter expression.
                        ' When AllCheck is ticked, this line is skipped and no branch filter is
                        ' set here.
                        Me.LedgerMainTBLBindingSource.Filter = "LedBranch = '" & BranchCombo.Text & "'"
                    End If
                    ' The opening balance starts at 0. Only ASSETS, LIABILITIES and EQUITY /
                    ' CAPITAL rows replace it through TB_LoadLedgerOpeningBalance, so other
                    ' account classes start their running balance at zero.
                    OpeningBalLBL.Text = 0
                    If AccTBtblDataGridView.CurrentRow.Cells(9).Value = "ASSETS" Or AccTBtblDataGridView.CurrentRow.Cells(9).Value = "LIABILITIES" Or AccTBtblDataGridView.CurrentRow.Cells(9).Value = "EQUITY / CAPITAL" Then
                        TB_LoadLedgerOpeningBalance()
                    End If
                    ' Sorting by column 0 before the loop makes the running balance follow that
                    ' order, not the order the rows were loaded in.
                    Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    Dim previousBalance As Double = Val(OpeningBalLBL.Text)
                    For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                        ' Each balance is the previous balance plus column 5 minus column 6, and
                        ' Val turns empty or non-numeric cells into 0. With an opening balance of
                        ' 100, a row with 50 and 20 gives 130, and a next row with 0 and 30 gives
                        ' 100.
                        row.Cells(7).Value = Val(previousBalance) + Val(row.Cells(5).Value) - Val(row.Cells(6).Value)
                        previousBalance = Val(row.Cells(7).Value)
                    Next

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the trial balance preview, but for ReportViewer2 and the ProfitAndLossStatement
    ''' template folder.
    ''' </summary>
    Private Sub PandLPreviewBtn_Click(sender As Object, e As EventArgs) Handles PandLPreviewBtn.Click
        Try
            ' Ensure a template is selected
            If String.IsNullOrWhiteSpace(PanLTemplateCombo.Text) Then
                MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            With ReportViewer2
                .Visible = True
                .Dock = DockStyle.Fill
            End With
            Dim reportFullPath As String = System.IO.Path.Combine({My.Application.Info.DirectoryPath, "Templates", "Reports", "ProfitAndLossStatement", PanLTemplateCombo.Text & ".rdlc"})
            ' Set the report path in ReportViewer2
            ReportViewer2.LocalReport.ReportPath = reportFullPath

            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            Dim path As String = My.Application.Info.DirectoryPath
            ' This file keeps the last profit and loss template name separate from the trial
            ' balance and balance sheet names.
            Dim filename As String = System.IO.Path.Combine(path, "PandLVertTemplateName.dll")

            Using sw As StreamWriter = New StreamWriter(filename, False)
                sw.WriteLine(PanLTemplateCombo.Text)
            End Using

        Catch ex As Exception
            MessageBox.Show("An error occurred while loading the template: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub AccTBtblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles AccTBtblDataGridView.CellContentClick

    End Sub

    Private Sub PandLVerticalTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PandLVerticalTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Does the same drill-down as the trial balance CellEnter handler, reading the ledger name and
    ''' class from columns 8 and 9 of the profit and loss grid. It is also gated by Panel2.
    ''' </summary>
    Private Sub PandLVerticalTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles PandLVerticalTBLDataGridView.CellEnter
        LedgerMainTBLDataGridView.Visible = True
        If Panel2.Enabled = True Then
            If PandLVerticalTBLDataGridView.CurrentRow IsNot Nothing AndAlso PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value IsNot Nothing Then
                If PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value.ToString.Trim <> "" Then
                    Dim loadLedger As String = PandLVerticalTBLDataGridView.CurrentRow.Cells(8).Value.ToString.Trim()
                    LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, loadLedger, StartDate.Value, EndDate.Value)
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLBindingSource.Filter = "LedBranch = '" & BranchCombo.Text & "'"
                    End If
                    OpeningBalLBL.Text = 0
                    If PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = "ASSETS" Or PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = "LIABILITIES" Or PandLVerticalTBLDataGridView.CurrentRow.Cells(9).Value = "EQUITY / CAPITAL" Then
                        TB_LoadLedgerOpeningBalance()
                    End If
                    Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    Dim previousBalance As Double = Val(OpeningBalLBL.Text)
                    For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                        row.Cells(7).Value = Val(previousBalance) + Val(row.Cells(5).Value) - Val(row.Cells(6).Value)
                        previousBalance = Val(row.Cells(7).Value)
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ContextMenuStrip2.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Lets the user edit the selected profit and loss template. The .rdlc is renamed to .rdl and
    ''' opened through the shell, and after the user closes the prompt the file is renamed back to
    ''' .rdlc.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        If PanLTemplateCombo.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim path As String = My.Application.Info.DirectoryPath
            Dim File1 As String
            Dim File2 As String
            Dim FileZZ As String  'To Delete
            File1 = path & "\Templates\Reports\ProfitAndLossStatement\" + PanLTemplateCombo.Text + ".rdlc"

            File2 = path & "\Templates\Reports\ProfitAndLossStatement\" + PanLTemplateCombo.Text + ".rdl"
            ' AllDialogs shows the shell's progress and error dialogs, and DoNothing means
            ' cancelling the copy does not raise an exception.
            FileIO.FileSystem.CopyFile(File1, File2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            FileZZ = File1
            ' Deleting the .rdlc after the copy leaves the template existing only as .rdl while it
            ' is being edited.
            System.IO.File.Delete(FileZZ)
            ' Process.Start on a file path opens it with whatever program the system associates
            ' with .rdl.
            System.Diagnostics.Process.Start(File2)
            ' MsgBox is modal, so the code below waits until the user dismisses this prompt.
            ' Editing is expected to happen while it is open.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If PanLTemplateCombo.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                ' From here on, any runtime error jumps to RouteError, which is empty, so the rest
                ' of the copy-back is skipped without a message.
                On Error GoTo RouteError

                Dim path1 As String = My.Application.Info.DirectoryPath
                Dim File11 As String
                Dim File22 As String
                Dim FileZZ1 As String  'To Delete
                File11 = path1 & "\Templates\Reports\ProfitAndLossStatement\" + PanLTemplateCombo.Text + ".rdl"

                File22 = path1 & "\Templates\Reports\ProfitAndLossStatement\" + PanLTemplateCombo.Text + ".rdlc"
                ' Copies the edited .rdl back to the .rdlc name the previews load, then deletes
                ' the .rdl.
                FileIO.FileSystem.CopyFile(File11, File22, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                FileZZ1 = File11
                System.IO.File.Delete(FileZZ1)
RouteError:

            End If

        End If

    End Sub

    ''' <summary>
    ''' Each time this tab is entered, the ledger grid is hidden and the trial balance preview runs
    ''' again. If no template is selected, the validation warning appears on every entry.
    ''' </summary>
    Private Sub TabPage6_Enter(sender As Object, e As EventArgs) Handles TabPage6.Enter
        LedgerMainTBLDataGridView.Visible = False
        pvtemplatepreviewbtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Entering this tab refreshes the profit and loss preview, just as the trial balance tab does.
    ''' </summary>
    Private Sub TabPage7_Enter(sender As Object, e As EventArgs) Handles TabPage7.Enter
        LedgerMainTBLDataGridView.Visible = False
        PandLPreviewBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Page 1 of each report tab control holds the report viewer. Each checked radio is handled
    ''' independently by its own If.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        If TbRadio.Checked Then
            TabControl2.SelectedIndex = 1
        End If
        If PLRadio.Checked Then
            TabControl3.SelectedIndex = 1
        End If
        If BSRadio.Checked Then
            TabControl4.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Page 0 of each report tab control holds the data grid.
    ''' </summary>
    Private Sub GridBtn_Click(sender As Object, e As EventArgs) Handles GridBtn.Click
        If TbRadio.Checked Then
            TabControl2.SelectedIndex = 0
        End If
        If PLRadio.Checked Then
            TabControl3.SelectedIndex = 0
        End If
        If BSRadio.Checked Then
            TabControl4.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Switches to the grid page before exporting, then passes the grid that matches the checked
    ''' report type to ExportVisibleColumnsToExcel.
    ''' </summary>
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        If TbRadio.Checked Then
            TabControl2.SelectedIndex = 0
            ExportVisibleColumnsToExcel(AccTBtblDataGridView)
        End If
        If PLRadio.Checked Then
            TabControl3.SelectedIndex = 0
            ExportVisibleColumnsToExcel(PandLVerticalTBLDataGridView)
        End If
        If BSRadio.Checked Then
            TabControl4.SelectedIndex = 0
            ExportVisibleColumnsToExcel(BalanceSheetVerticalTBLDataGridView)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other previews, for ReportViewer3. The folder here is "Balance Sheet", with
    ''' a space, unlike the other two template folders.
    ''' </summary>
    Private Sub BSPreviewBtn_Click(sender As Object, e As EventArgs) Handles BSPreviewBtn.Click
        Try
            ' Ensure a template is selected
            If String.IsNullOrWhiteSpace(BSTemplateCombo.Text) Then
                MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            With ReportViewer3
                .Visible = True
                .Dock = DockStyle.Fill
            End With
            Dim reportFullPath As String = System.IO.Path.Combine({My.Application.Info.DirectoryPath, "Templates", "Reports", "Balance Sheet", BSTemplateCombo.Text & ".rdlc"})
            ' Set the report path in ReportViewer3
            ReportViewer3.LocalReport.ReportPath = reportFullPath
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
            Dim path As String = My.Application.Info.DirectoryPath
            ' The last balance sheet template name is kept in its own file beside the executable.
            Dim filename As String = System.IO.Path.Combine(path, "BSVertTemplateName.dll")

            Using sw As StreamWriter = New StreamWriter(filename, False)
                sw.WriteLine(BSTemplateCombo.Text)
            End Using

        Catch ex As Exception
            MessageBox.Show("An error occurred while loading the template: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the balance sheet template menu at the cursor.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ContextMenuStrip3.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Balance sheet version of the template edit flow: rename .rdlc to .rdl, open it in the
    ''' associated editor, wait for the modal prompt, then rename it back to .rdlc.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        If BSTemplateCombo.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim path As String = My.Application.Info.DirectoryPath
            Dim File1 As String
            Dim File2 As String
            Dim FileZZ As String  'To Delete
            File1 = path & "\Templates\Reports\Balance Sheet\" + BSTemplateCombo.Text + ".rdlc"

            File2 = path & "\Templates\Reports\Balance Sheet\" + BSTemplateCombo.Text + ".rdl"
            FileIO.FileSystem.CopyFile(File1, File2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            FileZZ = File1
            System.IO.File.Delete(FileZZ)
            System.Diagnostics.Process.Start(File2)
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If BSTemplateCombo.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                ' Errors after this point jump to the empty RouteError label, so a failed
                ' copy-back leaves the template as .rdl.
                On Error GoTo RouteError

                Dim path1 As String = My.Application.Info.DirectoryPath
                Dim File11 As String
                Dim File22 As String
                Dim FileZZ1 As String  'To Delete
                File11 = path1 & "\Templates\Reports\Balance Sheet\" + BSTemplateCombo.Text + ".rdl"

                File22 = path1 & "\Templates\Reports\Balance Sheet\" + BSTemplateCombo.Text + ".rdlc"
                FileIO.FileSystem.CopyFile(File11, File22, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                FileZZ1 = File11
                System.IO.File.Delete(FileZZ1)
RouteError:

            End If

        End If
    End Sub

    Private Sub TabPage9_Click(sender As Object, e As EventArgs) Handles TabPage9.Click

    End Sub

    ''' <summary>
    ''' Entering the balance sheet tab hides the ledger grid and reloads the balance sheet preview.
    ''' </summary>
    Private Sub TabPage9_Enter(sender As Object, e As EventArgs) Handles TabPage9.Enter
        LedgerMainTBLDataGridView.Visible = False
        BSPreviewBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Shows the summary and include-zero-values options only while MoreChk is ticked.
    ''' </summary>
    Private Sub MoreChk_CheckedChanged(sender As Object, e As EventArgs) Handles MoreChk.CheckedChanged
        If MoreChk.Checked Then
            SummaryChk.Visible = True
            inclzerovaluechk.Visible = True
        Else
            SummaryChk.Visible = False
            inclzerovaluechk.Visible = False
        End If
    End Sub

    Private Sub TabPage12_Click(sender As Object, e As EventArgs) Handles TabPage12.Click

    End Sub

    ''' <summary>
    ''' Restores the last statement template from StandardStatement.dll and then loads the preview.
    ''' </summary>
    Private Sub TabPage12_Enter(sender As Object, e As EventArgs) Handles TabPage12.Enter
        Dim path As String = My.Application.Info.DirectoryPath
        Dim filename As String = path + "\StandardStatement.dll"
        Dim sr2 As System.IO.StreamReader
        ' OpenTextFileReader throws if the file does not exist, and no handler in this method
        ' catches that.
        sr2 = My.Computer.FileSystem.OpenTextFileReader(filename)
        Dim item As String
        item = sr2.ReadLine
        ' ReadLine returns Nothing for an empty file. In VB string comparison, Nothing equals "",
        ' so both an empty file and an empty first line leave TemplateCmb unchanged.
        Select Case item
            Case ""
            Case Else
                TemplateCmb.Text = item
        End Select
        sr2.Close()
        LoatPreview()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        LoatPreview()
    End Sub

    ''' <summary>
    ''' Saves the selected statement template and loads it into ReportViewer4, filtering company and
    ''' title data by branch. The opening balance from the last ledger drill-down is carried into
    ''' the report title row.
    ''' </summary>
    Private Sub LoatPreview()
        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template")
        Else
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim filename1 As String = path1 + "\StandardStatement.dll"
            Dim filen1 As String = filename1
            ' The file is deleted before an append-mode writer opens it, so it ends up holding
            ' only the new template name.
            If System.IO.File.Exists(filen1) = True Then
                System.IO.File.Delete(filen1)
            End If

            Dim sw2 As System.IO.StreamWriter
            sw2 = My.Computer.FileSystem.OpenTextFileWriter(filename1, True)
            sw2.WriteLine(TemplateCmb.Text)
            sw2.Close()

            Dim projectPath As String = System.Environment.CurrentDirectory
            ' This path is built from the process working directory, while StandardStatement.dll
            ' is read from the executable folder. The two are the same only when the program
            ' starts in its own folder.
            ReportViewer4.LocalReport.ReportPath = projectPath + "\Templates\Reports\StatementOfAccountsStd\" + TemplateCmb.Text & ".rdlc"
            ' Both filters put the branch name directly inside quotes, so only rows whose branch
            ' matches BranchCombo exactly remain.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
            ' Column 5 of the current title row receives OpeningBalLBL, which the ledger CellEnter
            ' handlers set. ReportTittleDataGridView must have a current row here.
            ReportTittleDataGridView.CurrentRow.Cells(5).Value = OpeningBalLBL.Text
            ReportViewer4.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Renders the viewer's local report as PDF bytes and writes them to outputPath. It returns
    ''' True on success; on any exception it shows the message and reaches the end without a Return,
    ''' so the Boolean result is False.
    ''' </summary>
    Private Function ExportReportToPDF(reportViewer As ReportViewer, outputPath As String) As Boolean
        Try
            ' Define variables for the Render method
            Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            Dim streamids As String() = Nothing
            Dim mimeType As String = ""
            Dim encoding As String = ""
            ' Render fills mimeType, encoding, extension, streamids and warnings through ByRef
            ' parameters, so these starting values are only placeholders.
            Dim extension As String = "pdf"

            ' Render the report
            Dim bytes As Byte() =
        reportViewer.LocalReport.Render(
            "PDF", Nothing, mimeType, encoding, extension, streamids, warnings)

            ' Write the rendered report to the specified file
            File.WriteAllBytes(outputPath, bytes)
            ' True is returned only after the file write has completed.
            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PDF")
        End Try
    End Function

    ''' <summary>
    ''' Saves the statement shown in ReportViewer4 as a PDF under the executable folder, in
    ''' Documents\Statement of Accounts. Both folders are created when absent.
    ''' </summary>
    Private Sub ExportBtn_Click(sender As Object, e As EventArgs) Handles ExportBtn.Click
        ' Define the base directory to Project path
        Dim Path As String = My.Application.Info.DirectoryPath

        ' Define the 'Documents' subfolder path
        Dim documentsSubfolder As String = "Documents"
        Dim documentsPath As String = System.IO.Path.Combine(Path, documentsSubfolder)

        ' Ensure the 'Documents' directory exists
        If Not System.IO.Directory.Exists(documentsPath) Then
            System.IO.Directory.CreateDirectory(documentsPath)
        End If

        ' Define the 'Statement of Accounts' subfolder path within the 'Documents' folder
        Dim statementsSubfolder As String = "Statement of Accounts"
        Dim statementsPath As String = System.IO.Path.Combine(documentsPath, statementsSubfolder)

        ' Ensure the 'Statement of Accounts' directory exists
        If Not System.IO.Directory.Exists(statementsPath) Then
            System.IO.Directory.CreateDirectory(statementsPath)
        End If

        ' Check if the system is 64-bit
        If Environment.Is64BitOperatingSystem Then
            ' Define the output PDF file path
            Dim Name As String = CType(AccTBtblDataGridView.CurrentRow.Cells(8).Value, String)
            ' The file name is the ledger name from column 8 of the current trial balance row plus
            ' the date range in dd-MM-yyyy form. Dashes are used because slashes are not allowed
            ' in Windows file names.
            Dim DateName As String = Me.StartDate.Value.ToString("dd-MM-yyyy") & " To " & Me.EndDate.Value.ToString("dd-MM-yyyy")
            Dim OutputPdfName As String = Name & " " & DateName & ".pdf"
            ' Saving again for the same ledger and date range writes to the same path, and
            ' File.WriteAllBytes replaces the earlier file.
            Dim outputPdfPath As String = System.IO.Path.Combine(statementsPath, OutputPdfName)

            ' Call the export method
            ' Inform the user
            If ExportReportToPDF(ReportViewer4, outputPdfPath) Then MsgBox("Saved To" & vbNewLine & statementsPath)
        Else
            ' Inform the user that the export is not supported
            MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported")
        End If
    End Sub


End Class
End Namespace
