' Shows ledger voucher records for a branch and date range, lets the user open a listed voucher in
' its editing form, and exports the grid to an Excel workbook. On load the table adapters take
' their connection string from the main form and fill the lookup tables. The view button then
' refills the voucher table from the database and narrows it further through the binding source
' filter. Export builds one object array of header and cell text, writes it in one range
' assignment, and releases every COM object it obtained in the finally block. A panel acts as a
' drag handle for moving the window.
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

Public Class JournalReportFrm

    ' Requires reference to Microsoft Excel Object Library
    'This Button Code Is For Excel

    Public Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)
        ' Excel runs as a separate COM process, and each intermediate object is kept in its own
        ' variable so the finally block can release it; otherwise the Excel process can stay alive
        ' after Quit.
        Dim xlApp As Excel.Application = New Excel.Application()
        Dim xlWorkBooks As Excel.Workbooks = xlApp.Workbooks
        Dim xlWorkBook As Excel.Workbook = xlWorkBooks.Add()
        Dim xlSheets As Excel.Sheets = xlWorkBook.Sheets
        Dim xlWorkSheet As Excel.Worksheet = CType(xlSheets(1), Excel.Worksheet)
        Dim allCells As Excel.Range = Nothing
        Dim topLeft As Excel.Range = Nothing
        Dim bottomRight As Excel.Range = Nothing
        Dim writeRange As Excel.Range = Nothing
        Dim usedColumns As Excel.Range = Nothing

        Try
            xlApp.Visible = False

            ' Hidden grid columns are skipped, and visibleColumns maps each output column to its
            ' grid column; if grid column 1 is hidden, output columns 0 and 1 come from grid
            ' columns 0 and 2.
            Dim visibleColumns As List(Of Integer) = New List(Of Integer)()
            For col As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(col).Visible Then
                    visibleColumns.Add(col)
                End If
            Next

            Dim totalRows As Integer = dgv.Rows.Count
            Dim totalCols As Integer = visibleColumns.Count

            ' Row 0 holds the headers, so grid row r goes to array row r+1; with 3 grid rows and 4
            ' visible columns the bounds are 0..3 by 0..3.
            Dim dataArray(totalRows, totalCols - 1) As Object

            For i As Integer = 0 To visibleColumns.Count - 1
                dataArray(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            For row As Integer = 0 To totalRows - 1
                For col As Integer = 0 To visibleColumns.Count - 1
                    Dim cellValue As Object = dgv.Rows(row).Cells(visibleColumns(col)).Value
                    ' Every value is written as text and Nothing becomes an empty string, so Excel
                    ' receives strings rather than numbers or dates.
                    dataArray(row + 1, col) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next

            allCells = xlWorkSheet.Cells
            topLeft = CType(allCells(1, 1), Excel.Range)
            ' Sheet cells are one-based, so the bottom corner at row totalRows + 1 and column
            ' totalCols gives a range exactly the size of the array.
            bottomRight = CType(allCells(totalRows + 1, totalCols), Excel.Range)
            ' The worksheet's Range call returns the range spanning the two corner cells.
            writeRange = xlWorkSheet.Range(topLeft, bottomRight)

            ' Assigning the whole two-dimensional array writes every cell in a single COM call
            ' instead of one call per cell.
            writeRange.Value2 = dataArray

            usedColumns = xlWorkSheet.Columns
            usedColumns.AutoFit()

            Dim sfd As SaveFileDialog = New SaveFileDialog()
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx"

            ' If the user cancels, nothing is saved and the workbook is discarded in the finally
            ' block.
            If sfd.ShowDialog() = DialogResult.OK Then
                xlWorkBook.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success, cancel and error alike: it closes without a save prompt and quits
            ' Excel, then releases the ranges first and the application last.
            xlWorkBook.Close(False)
            xlApp.Quit()

            ReleaseObject(usedColumns)
            ReleaseObject(writeRange)
            ReleaseObject(bottomRight)
            ReleaseObject(topLeft)
            ReleaseObject(allCells)
            ReleaseObject(xlWorkSheet)
            ReleaseObject(xlSheets)
            ReleaseObject(xlWorkBook)
            ReleaseObject(xlWorkBooks)
            ReleaseObject(xlApp)
        End Try
    End Sub

    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            ' Lowers the COM wrapper's reference count. Any exception is swallowed, such as for a
            ' range left Nothing because an earlier step failed, and a garbage collection is
            ' forced after each release.
            Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    'To=This is Mouse Move Code
    Private drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, captured on mouse down.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' Keeps the captured offset while dragging: with Left 100 and cursor X 130, mousex is 30, so
    ''' moving the cursor to X 200 sets Left to 170.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Validate commits the pending control edit and EndEdit commits the current row before
    ''' UpdateAll writes changed tables back to the database.
    ''' </summary>
    Private Sub LedgerVoucherTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerVoucherTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub JournalReportFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'this connection code is for link sql server to VB

        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The connection strings must be set before the Fill calls below, because Fill opens these
        ' connections.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        'this is  for getting value from my sql table to voucher combo box
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' The branch combo can be changed only while the main form's branch label is enabled.
        If MdiMainFrm.branchlbl.Enabled Then
            ComboBox1.Enabled = True
        Else
            ComboBox1.Enabled = False
        End If
        'this is  for getting value from my sql table to Branch combo box
        VoucherSettingTBLBindingSource.Filter = "VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"

        PartyCmb.Text = ""
        ComboBox2.Text = ""
        ' The branch combo starts on the current branch. The party and ledger boxes start empty,
        ' so the ledger conditions in the report filter begin as a bare '%' pattern.
        ComboBox1.Text = MdiMainFrm.branchlbl.Text

    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        Me.Cursor = Cursors.WaitCursor

        ' The database query selects by voucher name, branch and the two picker dates. The filter
        ' below then narrows those rows in memory by debit and credit ledger text without another
        ' query. Single quotes are doubled so that a name containing an apostrophe stays a valid
        ' filter literal.
        Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchDate(Me.DordaFenDBDataSet.LedgerVoucherTBL, VoucherCmb.Text, ComboBox1.Text, DateTimePicker1.Value, DateTimePicker2.Value)
        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" & DateTimePicker1.Text & "'and LedSinVoucherDate <='" & DateTimePicker2.Text & "'and LedSinVoucherName ='" & VoucherCmb.Text.Replace("'", "''") & "'and LedSinBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and LedSinDebitLedger Like '%" & PartyCmb.Text.Replace("'", "''") & "'and LedSinCreditLedger Like '%" & ComboBox2.Text.Replace("'", "''") & "%'"
        Me.Cursor = Cursors.Default
        ' Narrows Panel1 to 76 wide once the report is shown; Button7 widens it back to 1056.
        Panel1.Width = 76
    End Sub


    Private Sub JournalReportFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Stretches the rectangle shape to the form's size on every activation, so it frames the
        ' whole form after a resize.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Panel1.Width = 1056

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    'this is for excel TO Excel
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ' Exports only the columns currently visible in the voucher grid.
        ExportVisibleColumnsToExcel(Me.LedgerVoucherTBLDataGridView)
    End Sub


    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerVoucherTBLDataGridView.DoubleClick
        ' Any runtime error, such as having no current row or comparing a DBNull cell, jumps
        ' straight to L0, and the double-click does nothing.
        On Error GoTo L0
        ' Cell 2 chooses which of three voucher forms opens, and cell 3 must match the current
        ' branch. Cells 1 and 4 become the form's title and voucher number, set after the form is
        ' shown. Voucher types outside these lists open nothing.
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "Contra" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "Journal" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "Opening" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text Then
                Journalfrm3.MdiParent = Me.MdiParent
                Journalfrm3.Show()
                Journalfrm3.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
                'to = This is for  same js.resVoucher Names To And Branch
                Journalfrm3.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value

            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        ' Payment and Receipt vouchers share one form, with the same branch check as above.
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "Payment" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "Receipt" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text Then
                RecPayFrm.MdiParent = Me.MdiParent
                RecPayFrm.Show()
                RecPayFrm.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
                'to = This is for  same js.resVoucher Names To And Branch
                RecPayFrm.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        ' JournalAdv vouchers open their own form under the same branch rule.
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(2).Value = "JournalAdv" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text Then
                JournalAdvFrm.MdiParent = Me.MdiParent
                JournalAdvFrm.Show()
                JournalAdvFrm.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
                'to = This is for  same js.resVoucher Names To And Branch
                JournalAdvFrm.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(4).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
L0:
    End Sub

    Private Sub FillByLedSinVoucherNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherNameToolStripButton.Click
        Try
            ' Refills the voucher table by the toolstrip's voucher name alone, replacing the rows
            ' currently loaded; any error is shown in a message box.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherName(Me.DordaFenDBDataSet.LedgerVoucherTBL, Me.LedSinVoucherNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedSinVoucherNameLedSinBranchDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherNameLedSinBranchDateToolStripButton.Click
        Try
            ' The date text boxes are passed as strings, so text that cannot convert to a date
            ' fails in the call and its message is shown by the catch.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchDate(Me.DordaFenDBDataSet.LedgerVoucherTBL, Me.LedSinVoucherNameToolStripTextBox1.Text, Me.LedSinBranchToolStripTextBox.Text, Me.LedSinVoucherDateToolStripTextBox.Text, Me.LedSinVoucherDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
