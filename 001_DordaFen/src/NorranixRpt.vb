' Shows batch records for a branch, rebuilds each batch's stock-in and stock-out totals from the
' transactions table, and exports the grid's visible columns to Excel. Pressing the generate
' button runs two UPDATE statements, then RefreshBatchGrid reloads the dataset and rewrites
' computed grid cells by column position. The load handler sets the branch combo and the
' connection string that later steps depend on, all taken from Form1.DTConText's text. The three
' MoveLbl mouse handlers share the drag fields and rely on MouseDown running before MouseMove.
Imports System.Data.SqlClient

Public Class NorranixRpt
    Dim con250 As New SqlConnection
    Dim cmd250 As New SqlCommand
    Dim con251 As New SqlConnection
    Dim cmd251 As New SqlCommand
    ''' <summary>
    ''' Header texts go in row 0 of a 2D object array and cell text goes in the rows below, so the
    ''' whole block can be written in one range assignment. For example, 3 grid rows and 2 visible
    ''' columns give an array indexed (0..3, 0..1) and a target range of A1:B4.
    ''' </summary>
    Public Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        ' Create Excel Application and Workbook
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Add()
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Sheets(1)

        Try
            excelApp.Visible = False

            ' Get visible columns
            Dim visibleColumns As New List(Of Integer)
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible = True Then
                    visibleColumns.Add(i)
                End If
            Next

            Dim totalRows As Integer = dgv.Rows.Count
            Dim totalColumns As Integer = visibleColumns.Count

            ' Prepare export data
            Dim dataToExport(totalRows, totalColumns - 1) As Object

            ' Add header row
            For i As Integer = 0 To visibleColumns.Count - 1
                dataToExport(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            ' Add data rows
            For row As Integer = 0 To totalRows - 1
                For col As Integer = 0 To visibleColumns.Count - 1
                    Dim cellValue = dgv.Rows(row).Cells(visibleColumns(col)).Value
                    ' A Nothing value becomes an empty string, and every other value is converted
                    ' with ToString, so numbers and dates reach Excel as text.
                    dataToExport(row + 1, col) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            ' Write data to Excel
            Dim startCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(1, 1)
            Dim endCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(totalRows + 1, totalColumns)
            Dim writeRange As Microsoft.Office.Interop.Excel.Range = worksheet.Range(startCell, endCell)
            ' Assigning the whole array to Value2 writes the block in one COM call instead of one
            ' call per cell.
            writeRange.Value2 = dataToExport

            ' Auto-fit columns
            worksheet.Columns.AutoFit()

            ' Save file with SaveFileDialog
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveFileDialog.FileName = "Report.xlsx"

            ' If the dialog is cancelled, nothing is saved, and the Finally block still closes and
            ' discards the workbook.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(saveFileDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Release COM objects properly
            workbook.Close(False) ' Close workbook
            excelApp.Quit() ' Close Excel app
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ' Helper function to release COM objects
    Private Sub ReleaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect() ' Force garbage collection
        End Try
    End Sub
    ''' <summary>
    ''' On MouseDown these store the cursor's offset from the form's top-left corner, and MouseMove
    ''' keeps that offset while drag is True.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            ' Example: with Left at 100 and the mouse pressed at screen X 130, mousex is 30, so
            ' moving the cursor to 180 sets Left to 150.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True  'Sets drag to true
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit, EndEdit pushes it into the DataTable, and
        ' UpdateAll then writes every changed table of the dataset.
        Me.Validate()
        Me.BatchHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ExpiryDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = MenueFrm.BackColor
        BatchHeadDataGridView.BackgroundColor = MenueFrm.BackColor
        BatchHeadDataGridView.DefaultCellStyle.BackColor = MenueFrm.BackColor

        ' The connection string must be set before Fill, because the adapter has no other source
        ' for it here.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        ' The branch can be changed only when the main form's branch label is enabled; otherwise
        ' the combo stays on that branch.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCmb.Enabled = True
        Else
            BranchCmb.Enabled = False
        End If

    End Sub

    Private Sub FillByExpiryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByExpiryToolStripButton.Click
        Try
            ' The two tool strip text boxes are passed as the expiry range arguments, and any
            ' failure is shown as a message instead of being thrown.
            Me.BatchHeadTableAdapter.FillByExpiry(Me.DordaFenDBDataSet.BatchHead, Me.BatchExpiryToolStripTextBox.Text, BatchExpiry2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub newGenerate_Click(sender As Object, e As EventArgs) Handles newGenerate.Click
        ' Set cursor to WaitCursor (hourglass) before starting the update
        Me.Cursor = Cursors.WaitCursor
        Dim branchC As String
        branchC = BranchCmb.Text

        Dim connectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"

        ' Update BatchStkIN in BatchHead based on transactions table
        Dim updateStockInQuery As String = "
        UPDATE BatchHead 
        SET BatchStkIN = ISNULL((
            SELECT SUM(MQtyIN) 
            FROM TransactionsTBL 
            WHERE MBatchCode = BatchCode AND MBranch = @branch
        ), 0)
    "

        ' Update BatchStkOUT in BatchHead based on transactions table
        Dim updateStockOutQuery As String = "
        UPDATE BatchHead 
        SET BatchStkOUT = ISNULL((
            SELECT SUM(MQtyOUT) 
            FROM TransactionsTBL 
            WHERE MBatchCode = BatchCode AND MBranch = @branch
        ), 0)
    "

        Try
        Using connection As New SqlConnection(connectionString)
            connection.Open()

            ' Execute both updates for BatchHead (BatchStkIN and BatchStkOUT)
            Using cmdIn As New SqlCommand(updateStockInQuery, connection)
                cmdIn.Parameters.AddWithValue("@branch", branchC)
                cmdIn.ExecuteNonQuery()
            End Using

            Using cmdOut As New SqlCommand(updateStockOutQuery, connection)
                cmdOut.Parameters.AddWithValue("@branch", branchC)
                cmdOut.ExecuteNonQuery()
            End Using

            connection.Close()
        End Using

        ' Refresh BatchHeadDataGridView and BatchHeadBindingSource while maintaining the BatchAvailableQty formula
        RefreshBatchGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Set cursor back to Default (arrow) after the update
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The dataset is refilled, and then cells are rewritten by position: columns 4 and 5 hold
    ''' stock in and out, and column 6 receives their difference. For example, 120 in and 45 out
    ''' gives 75.
    ''' </summary>
    Private Sub RefreshBatchGrid()
        ' Reload data into BatchHeadBindingSource from BatchHeadTableAdapter
        BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead)

        ' Loop through each row in BatchHeadDataGridView and apply the formula for BatchAvailableQty
        For Each row As DataGridViewRow In BatchHeadDataGridView.Rows
            If Not row.IsNewRow Then
                ' Handle DBNull values for BatchStkIN and BatchStkOUT
                Dim stockIn As Integer = CInt(If(IsDBNull(row.Cells(4).Value), 0, row.Cells(4).Value))
                Dim stockOut As Integer = CInt(If(IsDBNull(row.Cells(5).Value), 0, row.Cells(5).Value))

                ' Apply the formula for BatchAvailableQty (7th column)
                row.Cells(6).Value = stockIn - stockOut
            End If
        Next

        ' The filter keeps rows whose BatchAvailableQty is not 0 and whose BatchSection is
        ' Medicine, so the loops below go over only the rows left visible.
        BatchHeadBindingSource.Filter = "BatchAvailableQty <> '" & 0 & "'and BatchSection = 'Medicine'"

        For Each row As DataGridViewRow In BatchHeadDataGridView.Rows
            Dim datevalue As DateTime
            ' Values in column 2 that are empty or don't parse leave column 3 as it is. Parsed
            ' dates become eight digits: day, month and four-digit year with no separators.
            If Not row.IsNewRow AndAlso DateTime.TryParse(row.Cells(2).Value?.ToString(), datevalue) Then
                row.Cells(3).Value = datevalue.ToString("ddMMyyyy")
            End If
        Next
        ' On every refresh, columns 7 and 9 are reset to 0 and column 10 to "*", replacing
        ' whatever was loaded.
        For Each row As DataGridViewRow In BatchHeadDataGridView.Rows
            If Not row.IsNewRow Then
                row.Cells(7).Value = 0
                row.Cells(9).Value = 0
                row.Cells(10).Value = "*"
            End If

        Next

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each time the form is activated, the rectangle is stretched over the whole form, so it
    ''' follows any size change made in the meantime.
    ''' </summary>
    Private Sub NorranixRpt_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Only the grid's visible columns are exported, and only the rows it currently shows after
    ''' filtering.
    ''' </summary>
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(BatchHeadDataGridView)
    End Sub
End Class
