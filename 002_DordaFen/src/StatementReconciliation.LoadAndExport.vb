' Exports the reconciliation grid to Excel and supports dragging the form by a label. It also
' saves ledger edits and prepares the form and its data on load. The loaded template name and
' branch choice feed the statement button, which ends by calling SelectedBranch or AllBranch
' depending on AllCheck. The drag handlers share drag, mousex and mousey: MouseDown sets them,
' MouseMove reads them and MouseUp clears drag. Load sets reconciliationTotalsReady before its
' first UpdateReconciliationTotals call.
Imports System.Drawing.Text
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32

Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    Public Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        ' Each export starts its own Excel instance, which the Finally block closes and releases
        ' whether the export succeeds, fails or is cancelled.
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
        Dim workbook = excelApp.Workbooks.Add()
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Sheets(1)

        Try
            excelApp.Visible = False

            ' Get visible column indices
            Dim visibleColumns As New List(Of Integer)
            ' Only visible columns are collected, in grid order, so hidden columns never reach the
            ' sheet.
            For colIndex As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(colIndex).Visible Then
                    visibleColumns.Add(colIndex)
                End If
            Next

            ' The array has one more row than the grid because VB array bounds are inclusive; row
            ' 0 holds the headers and grid row n lands in array row n + 1.
            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleColumns.Count

            ' Create data array with header and data rows
            Dim data(rowCount, colCount - 1) As Object

            ' Headers
            For i As Integer = 0 To visibleColumns.Count - 1
                data(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            ' Data rows
            For rowIndex As Integer = 0 To rowCount - 1
                For colIndex As Integer = 0 To visibleColumns.Count - 1
                    Dim cellValue = dgv.Rows(rowIndex).Cells(visibleColumns(colIndex)).Value
                    ' Every cell is written as text, and a Nothing value becomes an empty string,
                    ' so Excel receives no numbers or dates as typed values.
                    data(rowIndex + 1, colIndex) = If(cellValue Is Nothing, "", cellValue.ToString())
                Next
            Next

            ' Write to Excel using Range
            Dim startCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(1, 1)
            ' For 3 grid rows and 4 visible columns, the range runs from A1 to D4, matching the 4
            ' by 4 array of header plus data.
            Dim endCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(rowCount + 1, colCount)
            Dim targetRange As Microsoft.Office.Interop.Excel.Range = worksheet.Range(startCell, endCell)
            ' Setting Value2 to the whole array writes all cells in one call instead of one COM
            ' call per cell.
            targetRange.Value2 = data

            ' Autofit columns
            worksheet.Columns.AutoFit()

            ' Save dialog
            Dim sfd As New SaveFileDialog()
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx"
            ' If the dialog is cancelled, nothing is saved and the workbook is discarded in
            ' Finally.
            If sfd.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close(False) closes without saving or prompting, so a workbook already saved under
            ' the chosen name is left as written.
            workbook.Close(False)
            excelApp.Quit()
            ' Objects are released from the innermost to the outermost: worksheet, then workbook,
            ' then the Excel application.
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    Private Sub ReleaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch
            obj = Nothing
        Finally
            ' A garbage collection is forced after each release attempt, including one that threw.
            GC.Collect()
        End Try
    End Sub

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' The form keeps the offset taken at MouseDown; with Left 100 and the mouse at 150,
            ' mousex is 50, so a mouse at 200 puts Left at 150.
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        'move form
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Refresh()
    End Sub

    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        'SAVING ENTRIES
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ' ── Form Load ─────────────────────────────────────────────────────────────
    Private Sub AccountHeadRptFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The template only shapes cells the column creates afterwards; the column shows dates in
        ' short format and blank for null values.
        LedgerMainTBLDataGridView.Columns(1).CellTemplate =
            New DordaFen.StatementReconciliation.ReconciliationDateCell()
        LedgerMainTBLDataGridView.Columns(1).DefaultCellStyle.Format = "d"
        LedgerMainTBLDataGridView.Columns(1).DefaultCellStyle.NullValue = String.Empty
        ' Keeps the date column at least 120 pixels wide without shrinking a wider one.
        LedgerMainTBLDataGridView.Columns(1).Width = Math.Max(LedgerMainTBLDataGridView.Columns(1).Width, 120)
        LedgerMainTBLDataGridView.ReadOnly = False

        For Each col As DataGridViewColumn In LedgerMainTBLDataGridView.Columns
            ' Only columns 0, 1 and 2 stay editable; every other column is read-only.
            col.ReadOnly = (col.Index <> 0 AndAlso col.Index <> 1 AndAlso col.Index <> 2)
        Next


        Dim MyRegistryShortDate As String = "sShortDate"
        Dim MyShortDateFormat As String = "dd/MM/yyyy"
        ' Writes the current user's short date setting to day/month/year.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", MyRegistryShortDate, MyShortDateFormat)

        ' All three adapters share the connection string held in Form1's DTConText text box.
        Dim DatasourcePath As String = Form1.DTConText.Text
        Dim MyConString As String = DatasourcePath

        BranchHeadTblTableAdapter.Connection.ConnectionString = MyConString
        ReportTittleTableAdapter.Connection.ConnectionString = MyConString
        CompanyTBLTableAdapter.Connection.ConnectionString = MyConString

        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)


        'template combobox

        TemplateCmb.Items.Clear()

        Dim directoryPath As String = Environment.CurrentDirectory & "\Templates\Reports\StatementOfAccountsStd"

        ' Every file in the folder is listed, and extensions are stripped, so two files with the
        ' same base name appear twice in the combo.
        Dim fileEntries As String() = Directory.GetFiles(directoryPath)

        For Each fileName As String In fileEntries
            TemplateCmb.Items.Add(Path.GetFileNameWithoutExtension(fileName))

        Next

        ' The checks run in order and each true one overwrites BranchCombo.Text, so
        ' AccountHeadRptFrm's branch wins when several apply.
        If StatementOfAccSelectorFRm.Validate = True Then
            BranchCombo.Text = StatementOfAccSelectorFRm.BranchCombo.Text

        End If
        If FinalAccountsFrm.Validate = True Then
            BranchCombo.Text = FinalAccountsFrm.BranchCombo.Text
        End If
        If AccountHeadRptFrm.Validate = True Then
            BranchCombo.Text = AccountHeadRptFrm.BranchCombo.Text
        End If

        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
        If AllCheck.Checked Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If


        ' This block runs last, so its result decides BranchCombo.Enabled. When branchlbl is
        ' enabled, the combo is enabled only if AllCheck is unchecked.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = Not AllCheck.Checked
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
        ' The pattern typed in the main form's decimal-places box becomes the format string of the
        ' three amount columns.
        Dim MyNumberPattern As String = MdiMainFrm.ComDesimalPlsTextBox.Text

        LedgerMainTBLDataGridView.Columns(12).DefaultCellStyle.Format = MyNumberPattern ' DEBIT AMOUNT
        LedgerMainTBLDataGridView.Columns(13).DefaultCellStyle.Format = MyNumberPattern ' RUNNING DEBIT BALANCE
        LedgerMainTBLDataGridView.Columns(14).DefaultCellStyle.Format = MyNumberPattern ' CREDIT AMOUNT
        'SET THE DEFAULT SELECTION AS ALL                           '
        StatusCombo.Text = "All"       'SET THE DEFAULT THIS ALL    '


        ' The flag is set only after the columns, data and branch settings are in place, just
        ' before the first totals update.
        reconciliationTotalsReady = True
        UpdateReconciliationTotals()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The POS package closes the form without loading anything.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        Else

            Panel8.Visible = True
            ReportViewer1.Visible = False
            LedgerMainTBLDataGridView.Visible = True

            Panel9.Visible = False

            Panel7.Visible = True
            Panel5.Visible = True
            Panel11.Visible = True

            ' The panels are already switched, so an empty account name leaves the grid view
            ' showing with no new data.
            If AccountNameLBL.Text = "" Then
                MsgBox("Please select an account.")
                Exit Sub
            End If
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, AccountNameLBL.Text)

            ' Any error while reading the saved template file skips to L0, leaving TemplateCmb
            ' unchanged.
            On Error GoTo L0

            Dim Mypath As String = My.Application.Info.DirectoryPath
            Dim MyFilePath As String = Mypath & "\StandardStatement.dll"

            ' The first line of StandardStatement.dll is read as a template name.
            Dim ThestreamReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(MyFilePath)
            Dim CurrentString As String = ThestreamReader.ReadLine
            Dim MyNames As String = CurrentString
            Select Case MyNames
                ' An empty line, or an empty file where ReadLine returns Nothing, compares equal
                ' to "" in VB and leaves the template as it was.
                Case Is <> "" : TemplateCmb.Text = MyNames
            End Select
            ThestreamReader.Close()
L0:
            Panel7.Visible = True
            Panel4.Visible = True
            ' The button is disabled and the wait cursor shown, and nothing in this method
            ' restores them.
            Button4.Enabled = False

            Me.Cursor = Cursors.WaitCursor

            ' AllCheck is tested twice with opposite values, so exactly one of SelectedBranch or
            ' AllBranch runs.
            If AllCheck.Checked = False Then
                SelectedBranch()
            End If
            If AllCheck.Checked = True Then
                AllBranch()
            End If

        End If
    End Sub

End Class
End Namespace
