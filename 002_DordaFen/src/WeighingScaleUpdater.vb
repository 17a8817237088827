' Loads weighing-scale items into a grid, lets the user pick which one of three price columns to
' show, saves grid edits back to the database and exports the visible grid columns to an Excel
' workbook. The load handler must set the connection string before the first fill. The price combo
' decides which price column is visible, and the export reads visibility, so the exported price
' column follows the combo. Dragging the MoveLbl label moves the form using offsets shared across
' the three mouse handlers.
Imports excel = Microsoft.Office.Interop.Excel
Namespace Global.DordaFen
Public Class WeighingScaleUpdater
    ''' <summary>
    ''' Drag state shared by the MoveLbl handlers: set on mouse down, read on mouse move, cleared on
    ''' mouse up.
    ''' </summary>
    Dim drag  As Boolean
    Dim mousex, mousey As Integer

#Region "Handle"
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: form Left 100 and cursor X 130 at mouse down gives mousex 30, so a cursor
            ' at 180 puts Left at 150 and keeps the grab point under the cursor.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's top-left corner in screen coordinates.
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
        Dim excelApp As excel.Application = New excel.Application
        Dim excelWb As excel.Workbook = excelApp.Workbooks.Add
        Dim excelWs As excel.Worksheet = excelWb.Sheets(1)

        Try
            excelApp.Visible = False

            ' Step 1: Identify visible columns
            Dim visibleColumns As New List(Of Integer)()
            For colIndex As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(colIndex).Visible Then
                    visibleColumns.Add(colIndex)
                End If
            Next

            ' Step 2: Prepare data array
            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleColumns.Count
            ' VB array bounds are inclusive, so this holds rowCount + 1 rows: row 0 for headers,
            ' rows 1 to rowCount for data.
            Dim data(rowCount, colCount - 1) As Object

            ' Step 3: Add headers
            For i As Integer = 0 To visibleColumns.Count - 1
                data(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            ' Step 4: Add data
            For row As Integer = 0 To rowCount - 1
                For col As Integer = 0 To visibleColumns.Count - 1
                    ' Empty cells become an empty string, and data rows shift down by one to sit
                    ' below the header row.
                    data(row + 1, col) = If(dgv.Rows(row).Cells(visibleColumns(col)).Value?.ToString(), "")
                Next
            Next

            ' Step 5: Write to Excel
            Dim sheetRange As excel.Range = excelWs.Range(excelWs.Cells(1, 1), excelWs.Cells(rowCount + 1, colCount))
            ' The array is written in one assignment; the range is sized to match it, so 3 grid
            ' rows and 2 visible columns fill A1:B4.
            sheetRange.Value2 = data
            excelWs.Columns.AutoFit()

            Dim saveDialog As New SaveFileDialog()
            saveDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveDialog.FileName = "Report.xlsx"

            ' If the dialog is cancelled, nothing is saved and the Finally block still closes
            ' Excel.
            If saveDialog.ShowDialog() = DialogResult.OK Then
                excelWb.SaveAs(saveDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after a save, a cancel or an error; Close(False) discards unsaved changes, so
            ' Excel shows no save prompt.
            excelWb.Close(False)
            excelApp.Quit()

            ' Release COM objects
            ReleaseObject(excelWs)
            ' Released from the innermost object outward, after the workbook has closed and Excel
            ' has quit.
            ReleaseObject(excelWb)
            ReleaseObject(excelApp)
        End Try
    End Sub

    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs whether or not the release call threw, prompting collection of any leftover COM
            ' wrappers.
            GC.Collect()
        End Try
    End Sub

    Private Sub WeighingScaleUpdater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the connection string from a text control on Form1; it must be set before the
        ' adapter fills.
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.FillByItemSection(Me.DordaFenDBDataSet.ItemHeadTbl, "Weighing Scale Items")
        PricelistCombo.Text = "Retail Price"
        ' Matches the Retail Price default in the combo: column 2 is shown, and columns 3 and 4
        ' are hidden.
        ItemHeadTblDataGridView.Columns(2).Visible = True
        ItemHeadTblDataGridView.Columns(3).Visible = False
        ItemHeadTblDataGridView.Columns(4).Visible = False

    End Sub

    ''' <summary>
    ''' Validate commits pending control edits, EndEdit pushes them into the DataSet, and UpdateAll
    ''' writes the changed rows to the database.
    ''' </summary>
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByItemSectionToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemSectionToolStripButton.Click
        Try
            ' Refills using the section typed in the toolbar box, and shows any error in a message
            ' box.
            Me.ItemHeadTblTableAdapter.FillByItemSection(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemSectionToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(ItemHeadTblDataGridView)

    End Sub

    ''' <summary>
    ''' Uses the same save sequence as the navigator save button, then confirms.
    ''' </summary>
    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Pricelist updated.")

    End Sub

    Private Sub WeighingScaleUpdater_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Stretches the shape over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub PricelistCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PricelistCombo.SelectedIndexChanged
        ' Exact text matches only; any other combo text leaves column visibility unchanged.
        If PricelistCombo.Text = "Retail Price" Then
            ItemHeadTblDataGridView.Columns(2).Visible = True
            ItemHeadTblDataGridView.Columns(3).Visible = False
            ItemHeadTblDataGridView.Columns(4).Visible = False
        End If
        If PricelistCombo.Text = "WholeSale Price" Then
            ItemHeadTblDataGridView.Columns(2).Visible = False
            ItemHeadTblDataGridView.Columns(3).Visible = True
            ItemHeadTblDataGridView.Columns(4).Visible = False
        End If
        If PricelistCombo.Text = "Maximum Retail Price" Then
            ItemHeadTblDataGridView.Columns(2).Visible = False
            ItemHeadTblDataGridView.Columns(3).Visible = False
            ItemHeadTblDataGridView.Columns(4).Visible = True
        End If

    End Sub
#End Region
End Class
End Namespace
