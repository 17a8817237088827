' Lists the item rows of one section in an editable grid, writes edits back to the database and
' exports the grid to Excel. On load the table adapter takes its connection string from a text box
' on Form1 and fills the "Weighing Scale Items" section. The user can refill it with another
' section from the toolbar. The export copies only the visible grid columns into a new Excel
' workbook through COM interop, then closes Excel and releases it. The drag flag and the two
' offset fields are shared by the label's mouse handlers, which let the user move the form.
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Public Class WeighingScaleUpdater
    ''' <summary>
    ''' The drag flag is true only between MouseDown and MouseUp on the label. The offsets keep the
    ''' cursor's distance from the form's top-left corner, so the form stays under the grab point.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: Left is 100 and the cursor is at 130 on MouseDown, so mousex is 30. When
            ' the cursor moves to 200, Left becomes 170.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)
        Dim xlApp As New Excel.Application()
        Dim xlWorkbook As Excel.Workbook = xlApp.Workbooks.Add()
        Dim xlWorksheet As Excel.Worksheet = DirectCast(xlWorkbook.Sheets(1), Excel.Worksheet)

        Try
            xlApp.Visible = False
            ' Holds the grid indexes of the visible columns, in order, so hidden columns are left
            ' out of the export.
            Dim visibleColumns As New System.Collections.Generic.List(Of Integer)()

            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleColumns.Add(i)
                End If
            Next

            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleColumns.Count
            ' VB array bounds are upper bounds, so row 0 holds the headers and rows 1 to rowCount
            ' hold the data. For example, 5 grid rows and 3 visible columns give a 6-by-3 array.
            Dim dataArray(rowCount, colCount - 1) As Object

            For i As Integer = 0 To visibleColumns.Count - 1
                dataArray(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            For i As Integer = 0 To rowCount - 1
                For j As Integer = 0 To visibleColumns.Count - 1
                    ' Grid row i goes to array row i+1, below the header row, and empty cell
                    ' values become empty strings.
                    dataArray(i + 1, j) = If(dgv.Rows(i).Cells(visibleColumns(j)).Value?.ToString(), "")
                Next
            Next

            Dim excelRange1 As Excel.Range = xlWorksheet.Cells(1, 1)
            ' The range runs from A1 to (rowCount+1, colCount), matching the array's shape, so
            ' setting Value2 writes every cell in one call.
            Dim excelRange2 As Excel.Range = xlWorksheet.Cells(rowCount + 1, colCount)
            Dim excelRange As Excel.Range = xlWorksheet.Range(excelRange1, excelRange2)
            excelRange.Value2 = dataArray

            xlWorksheet.Columns.AutoFit()

            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveFileDialog.FileName = "Report.xlsx"

            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                xlWorkbook.SaveAs(saveFileDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs even when the save dialog is cancelled or an error occurs. Closing without
            ' saving, quitting and releasing the references lets the Excel process end.
            xlWorkbook.Close(False)
            xlApp.Quit()
            ReleaseObject(xlWorksheet)
            ReleaseObject(xlWorkbook)
            ReleaseObject(xlApp)
        End Try
    End Sub

    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    Private Sub WeighingScaleUpdater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before the fill so that the adapter queries the
        ' database named on Form1.
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.FillByItemSection(Me.DordaFenDBDataSet.ItemHeadTbl, "Weighing Scale Items")

    End Sub

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        ' Validate commits the active control's edit and EndEdit pushes pending edits into the
        ' dataset. Only after both does UpdateAll write the changed rows.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(Me.ItemHeadTblDataGridView)
    End Sub

    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Pricelist updated.")
    End Sub

    Private Sub WeighingScaleUpdater_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub FillByItemSectionToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemSectionToolStripButton.Click
        Try
            ' Refilling replaces the rows shown with the section typed in the toolbar box. Errors
            ' are shown in a message box instead of being thrown.
            Me.ItemHeadTblTableAdapter.FillByItemSection(Me.DordaFenDBDataSet.ItemHeadTbl, ItemSectionToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
