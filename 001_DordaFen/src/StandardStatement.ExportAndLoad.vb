' Exports the grid's visible columns to Excel and handles loading and showing the statement form.
' The export fills a hidden Excel workbook through COM interop, saves it where the user picks, and
' always closes and releases every COM object afterwards. Dragging MoveLbl moves the form; the
' three mouse handlers share the drag flag and the cursor offsets. Load points the table adapters
' at a connection string, fills the lookup tables, lists the report templates and sets up the
' branch controls. Button4 shows the grid panels, loads the chosen account's ledger head and a
' saved template name, then runs the single-branch or all-branch routine.
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class StandardStatement
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds one 2D array, with headers in row 0 and grid rows after, and writes it in a single
    ''' Range.Value2 assignment. For example, 3 visible columns and 5 rows give an array with 6 rows
    ''' and 3 columns, written to A1:C6.
    ''' </summary>
    Public Sub ExportVisibleColumnsToExcel(dgv As System.Windows.Forms.DataGridView)
        ' Each COM object is kept in its own variable so the Finally block can release it.
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
        Dim excelWorkbooks As Microsoft.Office.Interop.Excel.Workbooks = excelApp.Workbooks
        Dim excelWorkbook As Microsoft.Office.Interop.Excel.Workbook = excelWorkbooks.Add()
        Dim excelSheets As Microsoft.Office.Interop.Excel.Sheets = excelWorkbook.Sheets
        Dim excelWorksheet As Microsoft.Office.Interop.Excel.Worksheet = CType(excelSheets(1), Microsoft.Office.Interop.Excel.Worksheet)

        Try
            excelApp.Visible = False

            ' Only visible columns are exported, in grid order, so the sheet's columns map to
            ' these indices rather than to the grid's own indices.
            Dim visibleColumnIndices As New List(Of Integer)
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then visibleColumnIndices.Add(i)
            Next

            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleColumnIndices.Count
            ' VB array bounds are upper bounds, so this gives rowCount + 1 rows, with one extra
            ' for the header, and colCount columns.
            Dim dataArray(rowCount, colCount - 1) As Object

            For colIndex As Integer = 0 To visibleColumnIndices.Count - 1
                dataArray(0, colIndex) = dgv.Columns(visibleColumnIndices(colIndex)).HeaderText
            Next

            For rowIndex As Integer = 0 To rowCount - 1
                For colIndex As Integer = 0 To visibleColumnIndices.Count - 1
                    Dim cellValue = dgv.Rows(rowIndex).Cells(visibleColumnIndices(colIndex)).Value
                    ' A null cell becomes an empty string and every other value is written as its
                    ' ToString text, so Excel receives strings, not numbers.
                    dataArray(rowIndex + 1, colIndex) = If(cellValue Is Nothing, "", cellValue.ToString())
                Next
            Next

            Dim startCell As Microsoft.Office.Interop.Excel.Range = CType(excelWorksheet.Cells(1, 1), Microsoft.Office.Interop.Excel.Range)
            ' The end cell is row rowCount + 1 because of the header row, and column colCount,
            ' matching the array's size.
            Dim endCell As Microsoft.Office.Interop.Excel.Range = CType(excelWorksheet.Cells(rowCount + 1, colCount), Microsoft.Office.Interop.Excel.Range)
            Dim dataRange As Microsoft.Office.Interop.Excel.Range = excelWorksheet.Range(startCell, endCell)
            ' A single assignment for the whole block avoids one COM call per cell.
            dataRange.Value2 = dataArray
            ' Ranges made only for the write are released right away, leaving the long-lived
            ' objects for Finally.
            ReleaseObject(dataRange)
            ReleaseObject(endCell)
            ReleaseObject(startCell)

            Dim sheetColumns As Microsoft.Office.Interop.Excel.Range = excelWorksheet.Columns
            sheetColumns.AutoFit()
            ReleaseObject(sheetColumns)

            Dim sfd As New SaveFileDialog()
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx" ' 👈 default name

            ' If the dialog is cancelled, nothing is saved and no message appears; Finally still
            ' closes the workbook.
            If sfd.ShowDialog() = DialogResult.OK Then
                excelWorkbook.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on success, error or a cancelled dialog. The workbook is closed unsaved
            ' and Excel quits, then the worksheet, sheets, workbook, workbooks and application are
            ' released in that order.
            excelWorkbook.Close(False)
            excelApp.Quit()
            ReleaseObject(excelWorksheet)
            ReleaseObject(excelSheets)
            ReleaseObject(excelWorkbook)
            ReleaseObject(excelWorkbooks)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ''' <summary>
    ''' Decrements the COM object's runtime reference count and swallows any exception, then forces
    ''' a garbage collection after every call.
    ''' </summary>
    Private Sub ReleaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


    ''' <summary>
    ''' Keeps the cursor's offset from the form's corner fixed. For example, cursor (500,300) with
    ''' the form at (400,250) stores offsets 100 and 50; moving the cursor to (520,310) puts the
    ''' form at Left 420 and Top 260.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Order matters: Validate commits the control edit, EndEdit pushes the current row into the
    ''' DataSet, and UpdateAll writes all changed tables to the database.
    ''' </summary>
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub AccountHeadRptFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the current user's short date format in the registry to day/month/year.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Connection strings come from a control on Form1 and must be set before the Fill calls
        ' below.
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)


        Me.TemplateCmb.Items.Clear()
        ' This path uses the application folder, as further down. GetFiles throws if the folder
        ' is missing.
        Dim templateFolder = My.Application.Info.DirectoryPath & "\Templates\Reports\StatementOfAccountsStd"
        Dim Files() As String = Directory.GetFiles(templateFolder)
        For Each file As String In Files
            TemplateCmb.Items.Add(Path.GetFileNameWithoutExtension(file))
        Next


        ' The three checks run in order, so when several pass, the last one (AccountHeadRptFrm)
        ' decides the branch text.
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

        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If

        ' This block repeats the first one and runs last. When branchlbl is enabled, BranchCombo
        ' ends enabled only if AllCheck is not checked.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = Not AllCheck.Checked
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If

        ' The format string from the main form is applied to grid columns 12 to 14 by index, so it
        ' depends on the grid's column order.
        Dim sds As String = MdiMainFrm.ComDesimalPlsTextBox.Text


        LedgerMainTBLDataGridView.Columns(12).DefaultCellStyle.Format = sds
        LedgerMainTBLDataGridView.Columns(13).DefaultCellStyle.Format = sds
        LedgerMainTBLDataGridView.Columns(14).DefaultCellStyle.Format = sds

        StatusCombo.Text = "All"
    End Sub

    ''' <summary>
    ''' Blocks POS packages, requires an account, then loads the ledger head and starts the branch
    ''' report.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If AccountNameLBL.Text = "Inventory" Then


            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False


        End If

        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            MsgForm.Show()
            MsgForm.TopMost = True
            ' For the POS package, the message form is shown and this form closes without loading
            ' anything.
            Me.Close()

        Else
            Panel8.Visible = True

            TotalBtn.Visible = False
            ReportViewer1.Visible = False
            Me.LedgerMainTBLDataGridView.Visible = True
            Panel9.Visible = False
            Panel7.Visible = True
            Panel5.Visible = True
            Panel11.Visible = True
            If AccountNameLBL.Text = "" Then
                MsgForm.MsgLabel.Text = "Please select an account."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else

                LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, AccountNameLBL.Text)
                ' Any error while opening or reading the template file jumps to L0, so the report
                ' still runs with the template currently selected.
                On Error GoTo L0
                Dim extensionsPath As String = My.Application.Info.DirectoryPath
                Dim filePath As String = extensionsPath & "\StandardStatement.dll"

                ' Only the first line of the file is read, as the name of a saved template.
                Dim readDLL As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
                Dim stream As String = readDLL.ReadLine()
                Dim result As String = stream

                Select Case result
                    ' ReadLine returns Nothing for an empty file, and VB treats Nothing as equal
                    ' to "", so an empty file leaves the template unchanged.
                    Case Is <> ""
                        TemplateCmb.Text = result

                End Select
                readDLL.Close()
L0:
                TotalBtn.Visible = False
                Panel7.Visible = True
                Panel4.Visible = True
                Button4.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                ' Exactly one of SelectedBranch or AllBranch runs, chosen by AllCheck.
                If AllCheck.Checked = False Then
                    SelectedBranch()
                End If

                If AllCheck.Checked = True Then
                    AllBranch()
                End If
            End If
        End If
    End Sub

End Class
