' Exports the report grid to a new Excel workbook. The button handler passes
' TransactionSingleTBLDataGridView to ExportVisibleColumnsToExcel. That method copies the header
' text and cell text of the visible columns into one object array, writes the array to the first
' sheet in a single assignment, auto-fits the columns and then asks the user where to save. The
' Finally block closes the workbook with Close(False) and quits Excel whether the save succeeds,
' is cancelled or throws.
Partial Public Class BillWiseTransactionReport

    'The To Excel button's handler and export that only the 002 C# copy holds
    '(BillWiseTransactionReport.ExcelExport.Designer.cs), ported to VB.
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(TransactionSingleTBLDataGridView)
    End Sub

    Public Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Add()
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Sheets(1)

        Try
            ' Hide Excel window while writing
            excelApp.Visible = False

            ' Collect indices of visible columns
            Dim visibleColumnIndices As New List(Of Integer)
            For col As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(col).Visible Then
                    visibleColumnIndices.Add(col)
                End If
            Next

            Dim rowCount As Integer = dgv.Rows.Count
            ' Row 0 of the array holds the headers and rows 1 to rowCount hold the data. For
            ' example, 5 grid rows and 3 visible columns give a 6 by 3 array.
            Dim colCount As Integer = visibleColumnIndices.Count

            ' Create 2D array for headers + data
            Dim dataArray(rowCount, colCount - 1) As Object

            ' Headers
            For colIndex As Integer = 0 To visibleColumnIndices.Count - 1
                dataArray(0, colIndex) = dgv.Columns(visibleColumnIndices(colIndex)).HeaderText
            Next

            ' Data rows
            For row As Integer = 0 To rowCount - 1
                For colIndex As Integer = 0 To visibleColumnIndices.Count - 1
                    Dim cellValue = dgv.Rows(row).Cells(visibleColumnIndices(colIndex)).Value
                    ' Null cells become empty strings, and every other value is written as its
                    ' ToString text.
                    dataArray(row + 1, colIndex) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            ' Write everything at once
            Dim startCell As Microsoft.Office.Interop.Excel.Range = CType(worksheet.Cells(1, 1), Microsoft.Office.Interop.Excel.Range)
            ' The far corner is row rowCount + 1 and column colCount, so the range matches the
            ' array's bounds exactly. With 5 rows and 3 columns the range is A1:C6.
            Dim endCell As Microsoft.Office.Interop.Excel.Range = CType(worksheet.Cells(rowCount + 1, colCount), Microsoft.Office.Interop.Excel.Range)
            Dim writeRange As Microsoft.Office.Interop.Excel.Range = worksheet.Range(startCell, endCell)
            writeRange.Value2 = dataArray

            ' Basic column auto-fit
            worksheet.Columns.AutoFit()

            ' Save dialog
            Using sfd As New SaveFileDialog With {.Filter = "Excel Files (*.xlsx)|*.xlsx", .FileName = "Report.xlsx"}
                ' A cancelled dialog saves nothing, and Finally then discards the workbook through
                ' Close(False).
                If sfd.ShowDialog() = DialogResult.OK Then
                    workbook.SaveAs(sfd.FileName)
                    MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Cleanup
            workbook.Close(False)
            excelApp.Quit()
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub
End Class
