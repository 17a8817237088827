' Implements a form that loads report data, settings and template names when it opens, applies
' number formats to the grid, and exports the grid's visible columns to a new Excel workbook. The
' Load handler fills three dataset tables and the template list. Timer1 then runs one time to copy
' branch, voucher and template choices from other forms. The template it selects is the first line
' of a text file beside the executable. The export builds one object array and writes it to the
' sheet in a single range assignment, then always closes Excel and releases its COM objects.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class ProfitBillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ' For exporting all visible columns to Excel
    Public Sub ExportVisibleColumnsToExcel(ByVal dgv As System.Windows.Forms.DataGridView)
        ' The Excel instance, workbook and sheet are created before the Try so that the Finally
        ' block can close and release them even when the export fails.
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application()
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet

        xlWorkBook = xlApp.Workbooks.Add
        xlWorkSheet = xlWorkBook.Sheets(1)

        Try
            xlApp.Visible = False

            Dim visibleColumns As New List(Of Integer)

            ' Only the indexes of visible columns are kept, so hidden grid columns never reach the
            ' sheet and the array width matches what the user sees.
            For Col = 0 To dgv.Columns.Count - 1
                If dgv.Columns(Col).Visible Then
                    visibleColumns.Add(Col)
                End If
            Next

            Dim rowCount = dgv.Rows.Count
            Dim colCount = visibleColumns.Count

            ' VB array bounds are inclusive, so this gives rowCount+1 rows (header plus data) by
            ' colCount columns; with 3 grid rows and 4 visible columns it is a 4x4 array written
            ' to A1:D4.
            Dim data(rowCount, colCount - 1) As Object

            ' Header
            For Col = 0 To visibleColumns.Count - 1
                data(0, Col) = dgv.Columns(visibleColumns(Col)).HeaderText
            Next

            ' Data
            For Row = 0 To rowCount - 1
                For Col = 0 To visibleColumns.Count - 1
                    Dim value = dgv.Rows(Row).Cells(visibleColumns(Col)).Value
                    ' Cells with no value become empty strings, so every array slot holds text.
                    data(Row + 1, Col) = If(value IsNot Nothing, value.ToString(), "")
                Next
            Next

            Dim startCell As Microsoft.Office.Interop.Excel.Range = CType(xlWorkSheet.Cells(1, 1), Microsoft.Office.Interop.Excel.Range)
            ' The end cell is one row past the data count to include the header row, keeping the
            ' range the same size as the array.
            Dim endCell As Microsoft.Office.Interop.Excel.Range = CType(xlWorkSheet.Cells(rowCount + 1, colCount), Microsoft.Office.Interop.Excel.Range)
            Dim writeRange As Microsoft.Office.Interop.Excel.Range = xlWorkSheet.Range(startCell, endCell)

            ' Assigning the whole 2D array fills the range in one call, rather than making one COM
            ' call per cell.
            writeRange.Value2 = data
            xlWorkSheet.Columns.AutoFit()

            Dim saveFileDialog As New System.Windows.Forms.SaveFileDialog()
            saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveFileDialog.FileName = "Report.xlsx"
            If saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' If the dialog is cancelled, nothing is saved and no message is shown; the
                ' workbook is still discarded in Finally.
                xlWorkBook.SaveAs(saveFileDialog.FileName)
                System.Windows.Forms.MessageBox.Show("Export Successful!", "Export", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Error: " & ex.Message, "Export Failed", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            ' Close(False) drops any unsaved changes. The sheet, workbook and application are then
            ' released in that order, child objects before their parent.
            xlWorkBook.Close(False)
            xlApp.Quit()
            ReleaseObject(xlWorkSheet)
            ReleaseObject(xlWorkBook)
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
            ' The collection runs whether or not the release threw, to clear remaining runtime
            ' wrappers around the Excel objects.
            GC.Collect()
        End Try
    End Sub
    Private Sub ItemWiseTransactionReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string from Form1 before its Fill, because Fill opens
        ' that connection.
        Me.CLTraSingleRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraSingleRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraSingleRpt)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)


        ' A missing or unreadable template folder jumps straight to L0, so the template list stays
        ' empty but the column formats below are still applied.
        On Error GoTo L0
        pvtemplatescmb.Items.Clear()
        ' This path uses the application's directory, as Timer1 does.
        Dim templatepath As String = My.Application.Info.DirectoryPath & "\Templates\Reports\SaleProfitBill"
        For Each File As String In Directory.GetFiles(templatepath)
            pvtemplatescmb.Items.Add(System.IO.Path.GetFileNameWithoutExtension(File))
        Next
' The text from the main form is used as a .NET format string for the listed numeric grid columns.
L0:     Dim dbb As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        TransactionSingleTBLDataGridView.Columns(12).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(13).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(14).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(15).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(16).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(17).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(18).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(19).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(22).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(24).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(26).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(29).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(30).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(33).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(34).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(35).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(36).DefaultCellStyle.Format = dbb
        TransactionSingleTBLDataGridView.Columns(40).DefaultCellStyle.Format = dbb
    End Sub
    ''' <summary>
    ''' The timer turns itself off at the end, so this body runs once after the form starts.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ComboBox1.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then
            ComboBox1.Enabled = True
            allbranchcheck.Checked = False
            allbranchcheck.Visible = True
        Else
            ComboBox1.Enabled = False
            allbranchcheck.Checked = False
            allbranchcheck.Visible = False
        End If
        VoucherCmb.Text = TransactionReportSelector.Label1.Text
        ConditionCmb.Text = "Default Report"
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
        ' Any failure opening or reading the file skips to L0, leaving the template box as it was.
        On Error GoTo L0
        Dim appPath As String = My.Application.Info.DirectoryPath

        Dim FileName As String = appPath & "\SaleProfitBill.dll"

        Dim objReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FileName)

        Dim sLine As String = objReader.ReadLine()

        ' A blank first line leaves the current template text unchanged.
        Select Case sLine
            Case ""
            Case Else
                pvtemplatescmb.Text = sLine
        End Select

        objReader.Close()
L0:     VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'"
        Me.Text = VoucherCmb.Text & " Profit Analysis"
        ' Timer2 is started only when no template was chosen from the file.
        If pvtemplatescmb.Text = "" Then
            Timer2.Enabled = True
        End If

        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Repeats the Stock Transfer visibility rule from Timer1 so the extra button and combo box
    ''' follow later user changes.
    ''' </summary>
    Private Sub VoucherCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoucherCmb.SelectedIndexChanged
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
    End Sub
End Class
