' Builds a rebate analysis report from transaction data, shown either in a grid or through an
' .rdlc template in ReportViewer1. On load, the table adapters take the connection string from
' Form1, fill supplier ledgers, report settings, branches and voucher settings, list the template
' names, and set number formats on the amount columns. A timer tick then copies branch, voucher
' type and condition from other forms and restores the last used template name from a text file.
' Button3 writes title rows, refills and filters transactions, and totals grid columns into
' summary boxes. The preview button stores the chosen template name for the timer, and
' ExportVisibleColumnsToExcel copies the visible grid columns to a workbook.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel
Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Designer-declared grid columns and controls; WithEvents lets Handles clauses in the partial
    ''' class bind to their events.
    ''' </summary>
    Friend WithEvents MProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents MNonTaxableValue As DataGridViewTextBoxColumn
    Friend WithEvents MFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents MFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents MStockInHand As DataGridViewTextBoxColumn
    Friend WithEvents MRebatePer As DataGridViewTextBoxColumn
    Friend WithEvents MRebateAmt As DataGridViewTextBoxColumn
    Friend WithEvents MTotalAfterDisc As DataGridViewTextBoxColumn
    Friend WithEvents send As Button
    Friend WithEvents LedMobNoTextBox As TextBox

    ''' <summary>
    ''' Starts a hidden Excel instance and builds one object array holding a header row plus one row
    ''' per grid row. It writes the array in a single Value2 assignment and then asks for a save
    ''' path; the workbook is closed and Excel quit in Finally whether the user saved, cancelled or
    ''' an error occurred.
    ''' </summary>
    Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        Dim excelApp As New Excel.Application
        Dim excelBook As Excel.Workbook = excelApp.Workbooks.Add
        Dim excelSheet As Excel.Worksheet = excelBook.Sheets(1)

        Try
            excelApp.Visible = False

            ' Step 1: Collect visible column indices
            Dim visibleColumns As New List(Of Integer)
            ' Hidden columns are skipped and the kept ones are packed left; for example, with
            ' columns 0 to 4 and 1 and 3 hidden, visibleColumns is {0,2,4}, Cols is 3, and grid
            ' column 4 lands in Excel column C.
            For c As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(c).Visible Then
                    visibleColumns.Add(c)
                End If
            Next

            Dim Rows As Integer = dgv.Rows.Count
            ' VB array bounds are upper bounds, so data(Rows, Cols - 1) has Rows + 1 rows: row 0
            ' for headers and rows 1 to Rows for data; 10 grid rows and 3 visible columns give an
            ' 11 by 3 array.
            Dim Cols As Integer = visibleColumns.Count

            ' Step 2: Prepare 2D array for data and headers
            Dim data(Rows, Cols - 1) As Object

            ' Headers
            For i As Integer = 0 To visibleColumns.Count - 1
                data(0, i) = dgv.Columns(visibleColumns(i)).HeaderText
            Next

            ' Rows
            For r As Integer = 0 To Rows - 1
                For i As Integer = 0 To visibleColumns.Count - 1
                    ' Values go through ToString, so the grid's DefaultCellStyle formats are not
                    ' applied, and a Nothing value becomes an empty string.
                    data(r + 1, i) = If(dgv.Rows(r).Cells(visibleColumns(i)).Value?.ToString, "")
                Next
            Next

            ' Step 3: Write to Excel
            Dim topLeft As Excel.Range = excelSheet.Cells(1, 1)
            ' Excel cells are 1-based while the array is 0-based, so the range from (1,1) to
            ' (Rows+1, Cols) matches the array's dimensions exactly.
            Dim bottomRight As Excel.Range = excelSheet.Cells(Rows + 1, Cols)
            Dim writeRange = excelSheet.Range(topLeft, bottomRight)
            ' Assigning the whole array at once avoids one COM call per cell.
            writeRange.Value2 = data

            excelSheet.Columns.AutoFit()

            ' Step 4: Save with dialog
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveFileDialog.FileName = "Report.xlsx"
            saveFileDialog.RestoreDirectory = True

            ' Cancelling the dialog saves nothing and shows no message, and the workbook is still
            ' discarded in Finally.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                excelBook.SaveAs(saveFileDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close(False) discards unsaved changes, so only a file written by SaveAs survives;
            ' the sheet, book and application are then released in that order.
            excelBook.Close(False)
            excelApp.Quit()
            ReleaseObject(excelSheet)
            ReleaseObject(excelBook)
            ReleaseObject(excelApp)
        End Try
    End Sub

    ' Safe COM release
    Private Sub ReleaseObject(obj As Object)
        ' Errors from ReleaseComObject are swallowed, and GC.Collect runs after every call, so one
        ' export triggers three collections.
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
        pvtittle.Text = "Rebate Analysis"

        ' Each adapter gets the shared connection string before its Fill; the ledger list is then
        ' narrowed to supplier ledgers, which supply the By Party filter and the opening balance
        ' in Button3_Click.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
        Button3.Visible = True

        Me.CLTraItmRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraItmRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraItmRpt)

        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' If the template folder is missing or unreadable, execution jumps to L0 and the template
        ' combo stays empty or partly filled.
        On Error GoTo L0

        pvtemplatescmb.Items.Clear()

        ' Templates are listed from the process's current directory, while the last used template
        ' name is kept in the application directory; the two differ if the working directory
        ' changes.
        Dim usersfolder As String = Environment.CurrentDirectory & "\Templates\Reports\Rebate"
        For Each subfolders As String In System.IO.Directory.GetFiles(usersfolder)
            pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(subfolders))
        Next
L0:

        ' amt is a .NET format string from MdiMainFrm applied to amount columns 27 to 46 and 49 to
        ' 52, leaving 47 and 48 unformatted; these indices are positional, so reordering designer
        ' columns shifts them.
        Dim amt As String = MdiMainFrm.ComDesimalPlsTextBox.Text

        TransactionsTBLDataGridView.Columns(27).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(28).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(29).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(30).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(31).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(32).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(33).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(34).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(35).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(36).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(37).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(38).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(39).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(40).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(41).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(42).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(43).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(44).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(45).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(46).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(49).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(50).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(51).DefaultCellStyle.Format = amt
        TransactionsTBLDataGridView.Columns(52).DefaultCellStyle.Format = amt


        ' Defaults only; the Timer1 tick overwrites both from TransactionReportSelector.
        VoucherCmb.Text = "Sales"
        ConditionCmb.Text = "By Party"



    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            ' The two tool strip texts are passed as entered, and any conversion or query error is
            ' shown in a message box instead of propagating.
            Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one time after the form opens, because it disables Timer1 at the end. It copies the
    ''' branch from MdiMainFrm, allows branch choice and shows the all-branches box only when the
    ''' branch label is enabled, and unchecks that box either way.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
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

        ' If RebateRpt.dll is absent or unreadable, control skips to L0 and the template combo
        ' keeps its current text.
        On Error GoTo L0

        Dim loadedittemplate As String = My.Application.Info.DirectoryPath

        ' RebateRpt.dll is read as plain text; its first line is the template name written by
        ' pvtemplatepreviewbtn_Click.
        Dim loadeditexcellname As String = loadedittemplate & "\" & "RebateRpt.dll"

        Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(loadeditexcellname)
        Dim [structure] As String = reader.ReadLine()
        ' An empty first line leaves the combo unchanged; an empty file also does, since ReadLine
        ' then returns Nothing, which VB compares equal to "".
        Select Case [structure]
            Case ""

            Case Else
                pvtemplatescmb.Text = [structure]
        End Select
        reader.Close()

L0:

        ConditionCmb.Text = TransactionReportSelector.itemselecttxt.Text
        Me.Text = VoucherCmb.Text & " Report Item Wise"

        ' Timer2 is started only when neither the restored file nor the user supplied a template
        ' name.
        If pvtemplatescmb.Text = "" Then
            Timer2.Enabled = True
        End If

        Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' Generates the grid report. It stamps title, date range, generation time and opening balance
    ''' into ReportTittle, refills transactions by voucher and dates, and narrows them with a
    ''' binding filter. It then sums amount columns into the summary boxes, computes column 59 per
    ''' row, and formats the totals.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        pvtittle.Text = VoucherCmb.Text & " " & "Rebate Analysis Report"
        TransactionsTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        TransactionsTBLDataGridView.Dock = DockStyle.Fill
        Panel3.Visible = False
        Panel9.Visible = True
        Panel12.Visible = True


        Me.Cursor = Cursors.WaitCursor


        generatedatpicker.Value = DateTime.Now
        reportgeneratedtime.Value = DateTime.Now


        pvtittle.Text = VoucherCmb.Text & " " & "Rebate Analysis Report"
        Me.Text = VoucherCmb.Text & " Rebate Analysis Report" & " Item Wise"
        pvdatebetween.Text = "Date Between : " & DateTimePicker1.Text & " " & "To" & " " & DateTimePicker2.Text
        pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text

        ' Four separate open, update and close cycles each set one ReportTittle column on the rows
        ' whose RptBranch equals ComboBox1; single quotes are doubled so the text stays a valid
        ' SQL literal.
        conRT.ConnectionString = Form1.DTConText.Text

        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If

        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET " &
                            "RptTittle = '" & pvtittle.Text.Replace("'", "''") & "' where RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
        cmdRT.ExecuteNonQuery()
        conRT.Close()

        conRT.ConnectionString = Form1.DTConText.Text

        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If

        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET " &
                            "RptDateFrmAndTo = '" & pvdatebetween.Text.Replace("'", "''") & "' where RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
        cmdRT.ExecuteNonQuery()
        conRT.Close()
        conRT.ConnectionString = Form1.DTConText.Text

        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If

        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        cmdRT.CommandText = "Update ReportTittle SET " &
                            "ReportGeneratedAt = '" & pvrptgenat.Text.Replace("'", "''") & "' where RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
        cmdRT.ExecuteNonQuery()
        conRT.Close()

        conRT.ConnectionString = Form1.DTConText.Text

        If conRT.State = ConnectionState.Open Then
            conRT.Close()
        End If

        conRT.Open()
        cmdRT = conRT.CreateCommand
        cmdRT.CommandType = CommandType.Text
        ' Needs a selected row in LedgerHeadTblDataGridView, because CurrentRow is Nothing without
        ' one; the "" & prefix turns a Nothing cell value into an empty string.
        cmdRT.CommandText = "Update ReportTittle SET " &
                            "OpeningBalance = '" & Replace("" & LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value, "'", "''") & "' where RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
        cmdRT.ExecuteNonQuery()
        conRT.Close()

        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Refilling after the updates lets the dataset pick up the values just written.
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' The adapter query restricts by voucher name and date range; the binding filters below
        ' narrow the loaded rows further by branch and supplier.
        Me.TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, DateTimePicker1.Value, DateTimePicker2.Value)

        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        CompanyTBLBindingSource.Filter = "ComBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"


        ' The all-branches box and ConditionCmb choose among four filters: branch-limited or not,
        ' and all parties or one MRebateSupplier taken from cell 0 of the selected ledger. Any
        ' other ConditionCmb text leaves the previous filter in place, and dates are compared as
        ' picker text, so they depend on the picker format.
        If allbranchcheck.Checked = False Then
            If ConditionCmb.Text = "All Parties" Then

                TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'" & "and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" &
                    "and MDate >= '" & DateTimePicker1.Text & "'" & "and MDate <='" & DateTimePicker2.Text & "'"

            End If

            If ConditionCmb.Text = "By Party" Then

                TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text.Replace("'", "''") & "'" & "and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'" &
                    "and MDate >= '" & DateTimePicker1.Text & "'" & "and MDate <='" & DateTimePicker2.Text & "'" & "and MRebateSupplier ='" & Replace("" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value, "'", "''") & "'"

            End If
        End If
        If allbranchcheck.Checked = True Then
            If ConditionCmb.Text = "All Parties" Then
                TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
            End If
            If ConditionCmb.Text = "By Party" Then
                TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MRebateSupplier ='" & Replace("" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value, "'", "''") & "'"
            End If
        End If

        TransactionsTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        TransactionsTBLDataGridView.Dock = DockStyle.Fill
        pvtittle.Visible = True
        Panel12.Visible = True
        Panel9.Visible = True
        Panel6.Visible = True
        logopnl.Visible = False
        pvdatebetween.Visible = True
        pvrptgenat.Visible = True

        ' sum is a String, but + with a numeric cell value does late-bound numeric addition, e.g.
        ' "0" + 150.5 gives 150.5, stored back as "150.5". Columns 42, 43, 44, 45, 58 and 53 feed
        ' the total, discount, taxable, tax, rebate and non-taxable boxes respectively.
        Dim sum As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sum += TransactionsTBLDataGridView.Rows(i).Cells(42).Value
        Next
        grandtotaltxt.Text = sum

        Dim sumdics As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sumdics += TransactionsTBLDataGridView.Rows(i).Cells(43).Value
        Next
        discoundtxt.Text = sumdics

        Dim sumtaxable As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sumtaxable += TransactionsTBLDataGridView.Rows(i).Cells(44).Value
        Next
        taxabletxt.Text = sumtaxable

        Dim sumtax As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sumtax += TransactionsTBLDataGridView.Rows(i).Cells(45).Value
        Next
        taxtxt.Text = sumtax

        Dim sumrebateamt As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sumrebateamt += TransactionsTBLDataGridView.Rows(i).Cells(58).Value
        Next
        RebateTotal.Text = sumrebateamt

        Dim sumntaxable As String = 0
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            sumntaxable += TransactionsTBLDataGridView.Rows(i).Cells(53).Value
        Next
        nontaxabletxt.Text = sumntaxable

        ' Column 59 gets column 42 minus column 43 for each row, e.g. 1000 and 50 give 950; Val
        ' yields 0 for text that does not start with a number.
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1 Step +1
            TransactionsTBLDataGridView.Rows(i).Cells(59).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(42).Value) - Val(TransactionsTBLDataGridView.Rows(i).Cells(43).Value)
        Next

        ' Builds a composite format; if the setting were N2, 1234.5 would become "1,234.50", and
        ' the following Replace strips group separators to leave "1234.50".
        Dim amt = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        grandtotaltxt.Text = String.Format(amt, CDbl(grandtotaltxt.Text))

        grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", String.Empty)

        discoundtxt.Text = String.Format(amt, CDbl(discoundtxt.Text))

        discoundtxt.Text = discoundtxt.Text.Replace(",", String.Empty)

        taxabletxt.Text = String.Format(amt, CDbl(taxabletxt.Text))

        taxabletxt.Text = taxabletxt.Text.Replace(",", String.Empty)

        nontaxabletxt.Text = String.Format(amt, CDbl(nontaxabletxt.Text))

        nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", String.Empty)

        taxtxt.Text = String.Format(amt, CDbl(taxtxt.Text))

        taxtxt.Text = taxtxt.Text.Replace(",", String.Empty)

        RebateTotal.Text = String.Format(amt, CDbl(RebateTotal.Text))

        RebateTotal.Text = RebateTotal.Text.Replace(",", String.Empty)

        ' The stock action runs only when column 56 of the current report-settings row reads
        ' "Show", while ColumnsBtn_Click runs on every generation.
        If CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Show" Then
            StockBtn_Click(sender, e)
        End If

        ColumnsBtn_Click(sender, e)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Requires a template name, which it writes as the only line of RebateRpt.dll by deleting the
    ''' old file first, so the Timer1 tick restores it next time. It then switches from the grid to
    ''' ReportViewer1 and loads the .rdlc of that name from the same folder listed at load.
    ''' </summary>
    Private Sub pvtemplatepreviewbtn_Click(sender As Object, e As EventArgs) Handles pvtemplatepreviewbtn.Click

        If pvtemplatescmb.Text = "" Then

            MsgBox("Please select a template")
            Exit Sub
        End If

        Dim templatefolder As String = My.Application.Info.DirectoryPath

        Dim templateexcellname As String = templatefolder & "\" & "RebateRpt.dll"

        If File.Exists(templateexcellname) Then
            File.Delete(templateexcellname)
        End If

        Dim writervariable As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(templateexcellname, True)
        writervariable.WriteLine(pvtemplatescmb.Text)
        writervariable.Close()

        TransactionsTBLDataGridView.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        Dim Path1 As String = Environment.CurrentDirectory
        ReportViewer1.LocalReport.ReportPath = Path1 & "\Templates\Reports\Rebate\" & pvtemplatescmb.Text & ".rdlc"
        ReportViewer1.RefreshReport()


    End Sub



End Class
End Namespace
