' Builds an Excel export of a DataGridView for this report form through COM interop. Visible
' columns are gathered first, then their headers and cell text are packed into one 2-D array and
' written to the first worksheet in a single range assignment. The user then picks a file to save
' to. Whatever happens, the Finally block closes the workbook, quits Excel and hands each COM
' object to ReleaseObject, in the order sheet, workbook, application.
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class ProfitItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column fields of the report grid; the export reads columns by index and visibility, not
    ''' through these fields.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As DataGridViewTextBoxColumn
    Friend WithEvents MSection As DataGridViewTextBoxColumn
    Friend WithEvents MCountryOfOrigin As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As DataGridViewTextBoxColumn
    Friend WithEvents MSgstPer As DataGridViewTextBoxColumn
    Friend WithEvents MSgstAmtTotal As DataGridViewTextBoxColumn
    Friend WithEvents MCgstPer As DataGridViewTextBoxColumn
    Friend WithEvents MCgstAmtTotal As DataGridViewTextBoxColumn
    Friend WithEvents MIGstPer As DataGridViewTextBoxColumn
    Friend WithEvents MIgstAmtTotal As DataGridViewTextBoxColumn
    Friend WithEvents MCessPer As DataGridViewTextBoxColumn
    Friend WithEvents MCessAmtTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents MProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents MNonTaxableValue As DataGridViewTextBoxColumn
    Friend WithEvents MFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents MFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents MUnitCostInclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MTotalCostInclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MUnitSalesinclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MTotalSalesinclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MUnitProfitAsInclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MTotalProfitAsInclVAT As DataGridViewTextBoxColumn
    Friend WithEvents MLastCost As DataGridViewTextBoxColumn
    Friend WithEvents MLastCostTotal As DataGridViewTextBoxColumn
    Friend WithEvents MAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents MAverageCostTotal As DataGridViewTextBoxColumn
    Friend WithEvents MlandingCost As DataGridViewTextBoxColumn
    Friend WithEvents MlandingCostTotal As DataGridViewTextBoxColumn

    Public Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)
        ' Excel, the workbook and its first sheet are created before the Try, so the Finally block
        ' can close and release all three after any failure inside it.
        Dim excelApp As New Excel.Application()
        Dim workbook As Excel.Workbook = excelApp.Workbooks.Add()
        Dim worksheet As Excel.Worksheet = CType(workbook.Sheets(1), Excel.Worksheet)

        Try
            excelApp.Visible = False

            ' Indexes are taken in Columns collection order, not display order, so hidden columns
            ' are skipped and the remaining ones keep their collection order.
            Dim visibleColumns As New List(Of Integer)()
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleColumns.Add(i)
                End If
            Next

            ' Rows.Count includes the new-row placeholder when the grid allows adding rows; that
            ' row's cells have no value and are written as blanks.
            Dim rowCount As Integer = dgv.Rows.Count
            Dim columnCount As Integer = visibleColumns.Count

            ' VB bounds are upper limits, so this holds rowCount + 1 rows (row 0 for headers) by
            ' columnCount columns; for example 3 grid rows and 4 visible columns give a 4 by 4
            ' array.
            Dim data(rowCount, columnCount - 1) As Object

            For i As Integer = 0 To visibleColumns.Count - 1
                Dim colIndex As Integer = visibleColumns(i)
                data(0, i) = dgv.Columns(colIndex).HeaderText
            Next

            For row As Integer = 0 To rowCount - 1
                For col As Integer = 0 To visibleColumns.Count - 1
                    Dim colIndex As Integer = visibleColumns(col)
                    Dim cellValue = dgv.Rows(row).Cells(colIndex).Value
                    ' Data rows are shifted down by one below the header row; each value is
                    ' written as its ToString text and Nothing becomes an empty string.
                    data(row + 1, col) = If(cellValue Is Nothing, "", cellValue.ToString())
                Next
            Next

            ' The range runs from A1 to (rowCount + 1, columnCount), matching the array's size
            ' exactly; with 3 rows and 4 columns that is A1:D4, filled by one Value2 assignment
            ' rather than a COM call per cell.
            Dim startCell As Excel.Range = worksheet.Cells(1, 1)
            Dim endCell As Excel.Range = worksheet.Cells(rowCount + 1, columnCount)
            Dim writeRange As Excel.Range = worksheet.Range(startCell, endCell)

            writeRange.Value2 = data

            worksheet.Columns.AutoFit()

            ' If the dialog is cancelled nothing is saved and no message is shown, and the Finally
            ' block still discards the workbook.
            Dim saveDialog As New SaveFileDialog()
            saveDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveDialog.FileName = "Report.xlsx"

            If saveDialog.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(saveDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' Any interop or save error is reported to the user here instead of being rethrown.
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close(False) drops unsaved changes without prompting, and Quit ends the Excel
            ' instance before its COM references are released.
            workbook.Close(False)
            excelApp.Quit()

            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ' Cleanup helper
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
