' Exports the visible columns of the transactions grid to a new Excel workbook through COM
' interop, and also saves grid edits back to the database or closes the form. The export builds
' one object array in memory, with headers in row 0 and grid rows below. It writes that array to
' the sheet in a single assignment and lets the user pick a save path. Every COM object it took is
' then released in the Finally block, whether or not the export succeeded.
Imports Microsoft.Office.Interop

Public Class SummariseItemWiseTransactions
    Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)
        Dim excelApp As New Excel.Application()
        Dim excelWorkbooks As Excel.Workbooks = excelApp.Workbooks
        Dim workbook As Excel.Workbook = excelWorkbooks.Add()
        Dim excelSheets As Excel.Sheets = workbook.Sheets
        Dim worksheet As Excel.Worksheet = excelSheets(1)
        Dim sheetCells As Excel.Range = Nothing
        Dim startCell As Excel.Range = Nothing
        Dim endCell As Excel.Range = Nothing
        Dim writeRange As Excel.Range = Nothing
        Dim sheetColumns As Excel.Range = Nothing

        Try
            excelApp.Visible = False ' Make Excel invisible

            ' Get visible columns
            Dim visibleColumnsIndex As New List(Of Integer)
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleColumnsIndex.Add(i)
                End If
            Next

            Dim totalRows As Integer = dgv.Rows.Count
            Dim totalColumns As Integer = visibleColumnsIndex.Count
            ' VB array bounds are upper bounds, so this holds totalRows + 1 rows: with 3 grid rows
            ' and 2 visible columns it is 4 by 2, and row 0 holds the headers.
            Dim data(totalRows, totalColumns - 1) As Object

            ' Add column headers
            For col As Integer = 0 To visibleColumnsIndex.Count - 1
                data(0, col) = dgv.Columns(visibleColumnsIndex(col)).HeaderText
            Next

            ' Add rows data
            For row As Integer = 0 To totalRows - 1
                For col As Integer = 0 To visibleColumnsIndex.Count - 1
                    Dim cellValue = dgv.Rows(row).Cells(visibleColumnsIndex(col)).Value
                    ' Null cells become empty strings, and every other value is sent to Excel as
                    ' its ToString text.
                    data(row + 1, col) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            sheetCells = worksheet.Cells
            startCell = sheetCells(1, 1)
            ' The extra row is for the header, so the example above fills A1:B4, matching the
            ' array's shape exactly.
            endCell = sheetCells(totalRows + 1, totalColumns)
            writeRange = worksheet.Range(startCell, endCell)

            ' Assigning the whole 2D array at once writes every cell in one COM call rather than
            ' one call per cell.
            writeRange.Value2 = data
            sheetColumns = worksheet.Columns
            sheetColumns.AutoFit()

            ' Prompt user to choose save location
            Dim sfd As New SaveFileDialog
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx"
            ' If the dialog is cancelled, nothing is saved, and the workbook is still discarded in
            ' Finally.
            If sfd.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close and release COM objects
            workbook.Close(False)
            excelApp.Quit()
            If writeRange IsNot Nothing Then ReleaseObject(writeRange)
            If endCell IsNot Nothing Then ReleaseObject(endCell)
            If startCell IsNot Nothing Then ReleaseObject(startCell)
            If sheetColumns IsNot Nothing Then ReleaseObject(sheetColumns)
            If sheetCells IsNot Nothing Then ReleaseObject(sheetCells)
            ReleaseObject(worksheet)
            ReleaseObject(excelSheets)
            ReleaseObject(workbook)
            ReleaseObject(excelWorkbooks)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ' Function to release COM objects to avoid memory leaks
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            ' This lowers the COM reference count. The GC.Collect in Finally runs on every call,
            ' even when the release throws.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' The order matters: Validate commits the active cell edit, EndEdit pushes it into the
        ' DataSet, and only then does UpdateAll write the changes to the database.
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub


    Private Sub SummariseItemWiseTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(TransactionsTBLDataGridView)
    End Sub
End Class
