' Copies the header text and cell values of a grid's visible columns into a new, hidden Excel
' workbook, then saves it as .xlsx where the user chooses. All values are gathered into one
' two-dimensional array and written to the sheet in a single range assignment. Whatever happens,
' the workbook is closed without saving, Excel quits, and each COM object goes through
' ReleaseObject.
Imports Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    Public Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)
        Dim excelApp As New Excel.Application()
        Dim workbook As Excel.Workbook = excelApp.Workbooks.Add()
        Dim worksheet As Excel.Worksheet = CType(workbook.Sheets(1), Excel.Worksheet)

        Try
            excelApp.Visible = False

            ' Get index of visible columns
            Dim visibleColumnsIndices As New List(Of Integer)
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleColumnsIndices.Add(i)
                End If
            Next

            ' Rows.Count includes the new-row placeholder when the grid allows adding rows, so it
            ' is left out of the count.
            Dim rowCount As Integer = If(dgv.NewRowIndex >= 0, dgv.Rows.Count - 1, dgv.Rows.Count)
            Dim colCount As Integer = visibleColumnsIndices.Count
            ' VB bounds are upper indices, so row 0 holds headers and rows 1..rowCount hold data;
            ' 3 data rows and 2 visible columns give a 4×2 array.
            Dim cellData(rowCount, colCount - 1) As Object

            ' Add header
            For j = 0 To visibleColumnsIndices.Count - 1
                cellData(0, j) = dgv.Columns(visibleColumnsIndices(j)).HeaderText
            Next

            ' Add data
            For i = 0 To rowCount - 1
                For j = 0 To visibleColumnsIndices.Count - 1
                    Dim cellValue As Object = dgv.Rows(i).Cells(visibleColumnsIndices(j)).Value
                    ' Values are written as text, and a Nothing cell becomes an empty string.
                    cellData(i + 1, j) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            ' Write at once
            Dim startCell As Excel.Range = CType(worksheet.Cells(1, 1), Excel.Range)
            ' Excel cells are 1-based and the header takes row 1, so 3 rows and 2 columns span A1
            ' to B4.
            Dim endCell As Excel.Range = CType(worksheet.Cells(rowCount + 1, colCount), Excel.Range)
            Dim writeRange As Excel.Range = worksheet.Range(startCell, endCell)
            ' The array shape matches the range, so the whole block goes to Excel in one call.
            writeRange.Value2 = cellData
            worksheet.Columns.AutoFit()

            Dim sfd As New SaveFileDialog()
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx"
            If sfd.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success, cancel or error; False discards changes so Excel does not prompt.
            workbook.Close(False)
            excelApp.Quit()
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ''' <summary>
    ''' obj is passed ByVal, so clearing it touches only this method's copy; GC.Collect runs even if
    ''' the release throws.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
End Class
End Namespace
