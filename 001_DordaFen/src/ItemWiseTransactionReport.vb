' Loads item-wise transaction report data and lets the user export the grid's visible columns to
' an Excel workbook. On load, four table adapters get their connection string from a text box on
' Form1 before filling, the template combo is filled from the report template folder, and a set of
' numeric grid columns takes its format string from the main MDI form. A one-shot Timer1 tick then
' copies the branch, voucher type and condition from other forms, restores a template name read
' from a text file, and enables Timer2 when no template is chosen. The export copies headers and
' cell text into one array, writes it to Excel in a single range assignment, asks for a file name,
' and closes Excel and releases the COM objects in its Finally block.
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    Public Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        ' Create a new Excel application
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application()

        ' Create a new workbook and access the first worksheet
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Add()
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Sheets(1)

        Try
            ' Set the Excel application visibility and handle processing
            excelApp.Visible = False

            ' Get a list of visible column indices
            Dim visibleColumns As New List(Of Integer)
            ' Indices follow the order of the Columns collection, not the on-screen DisplayIndex,
            ' so exported column order can differ from what the user sees after reordering.
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleColumns.Add(i)
                End If
            Next

            ' Get the number of rows and columns
            Dim rowCount As Integer = dgv.Rows.Count
            Dim columnCount As Integer = visibleColumns.Count

            ' Create a 2D array to hold data
            Dim data(rowCount, columnCount - 1) As Object

            ' Fill the array with column header values for visible columns
            For col As Integer = 0 To visibleColumns.Count - 1
                data(0, col) = dgv.Columns(visibleColumns(col)).HeaderText
            Next

            ' Fill the array with data from visible columns and rows
            For row As Integer = 0 To rowCount - 1
                For col As Integer = 0 To visibleColumns.Count - 1
                    Dim cellValue = dgv.Rows(row).Cells(visibleColumns(col)).Value
                    ' Every value is written as its ToString text and Nothing becomes an empty
                    ' string, so Excel receives text rather than typed numbers or dates.
                    data(row + 1, col) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            ' Define the range in Excel (including the header)
            Dim startCell As Microsoft.Office.Interop.Excel.Range = CType(worksheet.Cells(1, 1), Microsoft.Office.Interop.Excel.Range)
            ' With 3 grid rows and 4 visible columns, the array is 4 by 4 and the range runs from
            ' Cells(1,1) to Cells(4,4), which is A1:D4, matching the array exactly.
            Dim endCell As Microsoft.Office.Interop.Excel.Range = CType(worksheet.Cells(rowCount + 1, columnCount), Microsoft.Office.Interop.Excel.Range)
            Dim writeRange As Microsoft.Office.Interop.Excel.Range = worksheet.Range(startCell, endCell)

            ' Set the range values to the array (including the header)
            writeRange.Value2 = data

            ' Autofit columns for better display
            worksheet.Columns.AutoFit()

            ' Save the workbook
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveFileDialog.FileName = "Report.xlsx"

            ' If the dialog is cancelled, nothing is saved, and the Finally block still closes the
            ' workbook.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(saveFileDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Ensure proper cleanup
            workbook.Close(False)
            excelApp.Quit()

            ' The worksheet is released before the workbook and the workbook before the
            ' application, child objects before their parent.
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ' Fully release the COM object
    Private Sub ReleaseObject(obj As Object)
        ' Any exception from ReleaseComObject is swallowed, and a full garbage collection runs
        ' after each release, so one export forces three collections.
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub ItemWiseTransactionReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string has to be set before its Fill, because Fill opens the
        ' connection with whatever string it holds.
        Me.CLTraItmRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraItmRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraItmRpt)
        Me.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        ' If the template folder is missing or cannot be read, control jumps to label 1, leaving
        ' the combo empty, and column formatting still runs.
        On Error GoTo 1
        pvtemplatescmb.Items.Clear()
        ' The folder is resolved against the current working directory, whereas Timer1 reads its
        ' file from the application's install folder.
        Dim Template As String = Environment.CurrentDirectory & "\Templates\Reports\MainItem"
        Dim Temppath As String
        For Each Temppath In System.IO.Directory.GetFiles(Template)
            pvtemplatescmb.Items.Add(System.IO.Path.GetFileNameWithoutExtension(Temppath))
        Next
1:

        ' The same format string goes to columns 27 to 46 and 49 to 52; columns 47 and 48 keep
        ' their own formatting.
        Dim dg As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        TransactionsTBLDataGridView.Columns(27).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(28).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(29).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(30).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(31).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(32).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(33).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(34).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(35).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(36).DefaultCellStyle.Format = dg

        TransactionsTBLDataGridView.Columns(37).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(38).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(39).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(40).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(41).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(42).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(43).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(44).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(45).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(46).DefaultCellStyle.Format = dg

        TransactionsTBLDataGridView.Columns(49).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(50).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(51).DefaultCellStyle.Format = dg
        TransactionsTBLDataGridView.Columns(52).DefaultCellStyle.Format = dg

    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            ' The two date boxes are passed as text, and any failure from the adapter, including a
            ' bad date value, is shown in a message box.
            Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tick runs once, since it turns Timer1 off at its end, and takes its values from
    ''' MdiMainFrm and TransactionReportSelector.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ComboBox1.Text = MdiMainFrm.branchlbl.Text

        ' An enabled branch label allows branch selection and shows the all-branch box unchecked;
        ' otherwise both are locked and the box is hidden.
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

        ' This value is replaced at label 1 by the selector's item text, so the final condition
        ' comes from TransactionReportSelector.
        ConditionCmb.Text = "Default Report"

        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If

        On Error GoTo 1

        ' The first line of TransactionItmRpt.dll in the application folder is read as plain text;
        ' a missing or unreadable file jumps to label 1 and leaves the template unchanged.
        Dim TempDir As String = My.Application.Info.DirectoryPath
        Dim TempName As String = TempDir & "\TransactionItmRpt.dll"
        Dim TempFile = My.Computer.FileSystem.OpenTextFileReader(TempName)
        Dim x, y As String
        x = TempFile.ReadLine
        y = x
        If y <> "" Then
            pvtemplatescmb.Text = y
        End If

        TempFile.Close()

1:
        ConditionCmb.Text = TransactionReportSelector.itemselecttxt.Text
        Me.Text = VoucherCmb.Text & " Report Item Wise"
        ' Timer2 is enabled only when neither the file nor an earlier selection supplied a
        ' template name.
        If pvtemplatescmb.Text = "" Then
            Timer2.Enabled = True
        End If

        Timer1.Enabled = False
    End Sub

    Private Sub VoucherCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VoucherCmb.SelectedIndexChanged
        ' Keeps Button12 and ComboBox4 visible only for Stock Transfer when the user changes the
        ' voucher type, the same rule Timer1 applies on its tick.
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
    End Sub
End Class
