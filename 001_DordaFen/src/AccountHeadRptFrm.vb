' Shows a statement-of-accounts grid of ledger heads for a selected branch or for all branches,
' and can open a ledger's detailed statement or export the grid to Excel. ShowTTBtn_Click runs one
' SQL batch that writes each ledger's debit, credit and balance totals for the date range into
' LedgerHeadTbl. RefreshLedgerHeadData then reloads that table, applies the category and
' zero-balance filters, and totals the balance column. The clickload timer starts this first
' calculation, and Timer1 closes the form once if the current user's permission row reads "Block".
' Other forms are reached through their default instances, such as Form1 for the connection string
' and MdiMainFrm for the user, package and decimal format.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32

Public Class AccountHeadRptFrm
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ' Make the borderless form moveable
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' While dragging, the form keeps the cursor offset captured on mouse-down; with mousex 50, a
    ''' cursor at X 170 puts the form's Left at 120.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records how far the cursor sits from the form's top-left corner; a cursor at X 150 over a
    ''' form whose Left is 100 gives mousex 50.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub AccountHeadRptFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Force the date format to "dd/MM/yyyy"
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International",
                      "sShortDate",
                      "dd/MM/yyyy")
        ' Each table adapter is pointed at the connection string in Form1.DTConText before its
        ' Fill, so every table loads from that database.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        ' Branch selection is offered only when the main form's branch label is enabled; otherwise
        ' both the branch combo and the all-branches box stay disabled.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The form closes first, then every SqlClient connection pool in the process is cleared.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 from the form's origin to its full size each time the form is
    ''' activated.
    ''' </summary>
    Private Sub AccountHeadRptFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs) Handles LrdSrchTxt.TextChanged
        ' Doubling single quotes keeps a typed apostrophe from ending the filter string; typing ab
        ' gives LedName Like '%ab%', which matches names containing ab anywhere.
        LedgerHeadTblBindingSource.Filter = "LedName Like '%" & LrdSrchTxt.Text.Replace("'", "''") & "%'"

    End Sub

    ''' <summary>
    ''' Runs the first recalculation once after the form opens, then stops the timer so it does not
    ''' repeat.
    ''' </summary>
    Private Sub Clickload_Tick(sender As Object, e As EventArgs) Handles clickload.Tick
        ShowTTBtn_Click(sender, e)
        clickload.Enabled = False
    End Sub

    ''' <summary>
    ''' Narrows the main form's permission list to this user and the 'Statement Of Accounts'
    ''' voucher, then reads the third cell of that grid's current row; the check runs once because
    ''' the timer disables itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text.Replace("'", "''") + "'and PVoucher ='Statement Of Accounts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlConnection.ClearAllPools()
        End If
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' When all branches are chosen, the branch combo is locked, since its text is not used by the
    ''' all-branches query.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Maps each category to one column: accounting groups go to LedgerUnder, party types to
    ''' LedLedgerType, and dashboard groups to LedDashboardDisplay. Text outside these lists leaves
    ''' the previous filter in place. RefreshLedgerHeadData repeats this mapping, so both must list
    ''' the same names.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.Text = "All" Then
            LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay <>'For not equel to ledger type'"
        Else

            If ComboBox1.Text = "Assets" Or ComboBox1.Text = "Liabilities" Or ComboBox1.Text = "Capital" Or ComboBox1.Text = "Direct Expenses" Or ComboBox1.Text = "Indirect Expenses" Or ComboBox1.Text = "Direct Income" Or ComboBox1.Text = "Indirect Income" Then
                LedgerHeadTblBindingSource.Filter = "LedgerUnder ='" & ComboBox1.Text & "'"
            End If
            If ComboBox1.Text = "Customer" Or ComboBox1.Text = "Supplier" Or ComboBox1.Text = "Income" Or ComboBox1.Text = "Expenses" Or ComboBox1.Text = "Employee" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='" & ComboBox1.Text & "'"
            End If
            If ComboBox1.Text = "CASH ON HAND" Or ComboBox1.Text = "CASH ON BANK" Or ComboBox1.Text = "PAYABLES" Or ComboBox1.Text = "RECEIVABLES" Or ComboBox1.Text = "FIXED ASSETS" Then
                LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='" & ComboBox1.Text & "'"
            End If

        End If
    End Sub

    Private Sub ShowTTBtn_Click(sender As Object, e As EventArgs) Handles ShowTTBtn.Click
        ' The button and cursor stay in the busy state until RefreshLedgerHeadData finishes or an
        ' error path restores them.
        ShowTTBtn.Enabled = False
        Cursor = Cursors.WaitCursor

        Dim includeAll As Boolean = (AllCheck.Checked = True)
        Dim selectedBranch As String = BranchCombo.Text
        ' The range is taken from VeryOldDate to EndDate, not from StartDate, and both ends are
        ' sent as MM/dd/yyyy text for SQL Server to convert.
        Dim fromDateText As String = VeryOldDate.Value.ToString("MM/dd/yyyy")
        Dim toDateText As String = EndDate.Value.ToString("MM/dd/yyyy")

        If includeAll = False Then
            ' This condition matches ledger rows of the selected branch, which is passed as the
            ' @Branch parameter.
            Dim branchCondition As String = If(includeAll, "LedBranch <> @Branch", "LedBranch = @Branch")

            ' The three statements run in order as one batch: debit sums, then credit sums, then
            ' balance from the two. Each UPDATE has no outer WHERE, so every ledger head is
            ' rewritten. ISNULL turns a ledger with no movements into 0. BETWEEN includes both end
            ' dates. With Dr 500 and Cr 200 in range, the result is TotalDebit 500, TotalCredit
            ' 200 and balance 300.
            Dim query As String = $"
        -- Update Total Debit
        UPDATE LedgerHeadTbl
        SET TotalDebit = ISNULL((
            SELECT SUM(LedDr)
            FROM LedgerMainTBL
            WHERE LedLedgerName = LedName
              AND {branchCondition}
              AND LedDate BETWEEN @StartDate AND @EndDate
        ), 0);

        -- Update Total Credit
        UPDATE LedgerHeadTbl
        SET TotalCredit = ISNULL((
            SELECT SUM(LedCr)
            FROM LedgerMainTBL
            WHERE LedLedgerName = LedName
              AND {branchCondition}
              AND LedDate BETWEEN @StartDate AND @EndDate
        ), 0);

        -- Calculate Statement Balance
        UPDATE LedgerHeadTbl
        SET LedStatementBalance = TotalDebit - TotalCredit;
    "


            Using connection As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using command As New SqlClient.SqlCommand(query, connection)
                    command.Parameters.AddWithValue("@Branch", selectedBranch)
                    command.Parameters.AddWithValue("@StartDate", fromDateText)
                    command.Parameters.AddWithValue("@EndDate", toDateText)

                    Try
                        connection.Open()
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        ' On failure the busy state is undone and the method returns before the
                        ' refresh, so the grid keeps its previous data.
                        MessageBox.Show("Error: " & ex.Message, "Recalculation Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cursor = Cursors.Default
                        ShowTTBtn.Enabled = True
                        Return
                    End Try
                End Using
            End Using
            ' Reloads the newly written totals and ends the busy state.
            RefreshLedgerHeadData()

        Else
            'Condition For All
            Dim startDateformate As String = VeryOldDate.Value.ToString("MM/dd/yyyy")
            Dim endDateformate As String = EndDate.Value.ToString("MM/dd/yyyy")


            ' Same three-step batch as the branch case, but it sums the movements of every branch
            ' except rows whose LedBranch is 'All Branches'.
            Dim query As String = "
        -- Update TotalDebit
        UPDATE LedgerHeadTbl
        SET TotalDebit = ISNULL((
            SELECT SUM(LedDr)
            FROM LedgerMainTBL
            WHERE LedLedgerName = LedName
              AND LedBranch <> 'All Branches'
              AND LedDate BETWEEN @StartDate AND @EndDate
        ), 0);

        -- Update TotalCredit
        UPDATE LedgerHeadTbl
        SET TotalCredit = ISNULL((
            SELECT SUM(LedCr)
            FROM LedgerMainTBL
            WHERE LedLedgerName = LedName
              AND LedBranch <> 'All Branches'
              AND LedDate BETWEEN @StartDate AND @EndDate
        ), 0);

        -- Update Balance
        UPDATE LedgerHeadTbl
        SET LedStatementBalance = TotalDebit - TotalCredit;
    "


            Using connection As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using command As New SqlClient.SqlCommand(query, connection)
                    command.Parameters.AddWithValue("@StartDate", startDateformate)
                    command.Parameters.AddWithValue("@EndDate", endDateformate)

                    Try
                        connection.Open()
                        command.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show("Error: " & ex.Message, "Recalculation Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cursor = Cursors.Default
                        ShowTTBtn.Enabled = True
                        Return
                    End Try
                End Using
            End Using
            RefreshLedgerHeadData()

        End If
    End Sub


    ''' <summary>
    ''' Refills LedgerHeadTbl from the database, so the totals written by the update batch reach the
    ''' grid before filtering.
    ''' </summary>
    Private Sub RefreshLedgerHeadData()
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        Dim filter As String = ""
        Dim selectedCategory As String = ComboBox1.Text
        ' CheckBox1 unchecked means zero-balance ledgers are hidden.
        Dim hideZeroBalance As Boolean = (CheckBox1.Checked = False)

        ' Apply filtering based on selected category
        If selectedCategory = "All" Then
            filter = "LedDashboardDisplay <> 'For not equel to ledger type'"

        ElseIf {"Assets", "Liabilities", "Capital", "Direct Expenses", "Indirect Expenses", "Direct Income", "Indirect Income"}.Contains(selectedCategory) Then
            filter = $"LedgerUnder = '{selectedCategory}'"

        ElseIf {"Customer", "Supplier", "Income", "Expenses", "Employee"}.Contains(selectedCategory) Then
            filter = $"LedLedgerType = '{selectedCategory}'"

        ElseIf {"CASH ON HAND", "CASH ON BANK", "PAYABLES", "RECEIVABLES", "FIXED ASSETS"}.Contains(selectedCategory) Then
            filter = $"LedDashboardDisplay = '{selectedCategory}'"

        End If

        ' Apply final filter options depending on checkbox applied
        If hideZeroBalance = True Then
            ' Joins the zero-balance rule to any category filter; "Customer" with CheckBox1
            ' unchecked gives LedLedgerType = 'Customer' AND LedStatementBalance <> 0. An unknown
            ' category with the box checked leaves the filter empty and shows every row.
            If filter <> "" Then filter &= " AND "
            filter &= "LedStatementBalance <> 0"
        End If

        ' Set the final filter
        LedgerHeadTblBindingSource.Filter = filter

        ' Sorts on column index 2 in descending order, so the largest balances come first; the
        ' total below reads the same column.
        LedgerHeadTblDataGridView.Sort(LedgerHeadTblDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Descending)

        ' Variable for total statement balance
        Dim total As Decimal = 0

        ' Loop through DataGridView rows
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            ' Only rows that pass the filter are in the grid, so the total covers just the ledgers
            ' shown.
            total += Convert.ToDecimal(row.Cells(2).Value)
        Next

        ' Builds a format string from the main form's decimal setting; if that box holds N2,
        ' 1234.5 becomes "1,234.50", and removing commas shows "1234.50".
        Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        totbn.Text = String.Format(format, total).Replace(",", String.Empty)
        Cursor = Cursors.Default
        ' Ends the busy state that ShowTTBtn_Click began.
        ShowTTBtn.Enabled = True
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The "POS" package cannot open bill-wise statements, and the form closes after the
        ' notice.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        Else
            If LedgerHeadTblDataGridView.RowCount = "0" Then
                MsgBox("Please select an account.")
            Else
                Cursor = Cursors.WaitCursor
                ' Bill-wise printing is offered only when the row's second column is Customer or
                ' Supplier. Party name comes from column 0 and group from column 1, and the report
                ' opens on non-settled vouchers for StartDate to EndDate.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Or LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then
                    If AllCheck.Checked = True Then
                        BillWisePrintForm.AllCheck.Checked = True
                    Else
                        BillWisePrintForm.AllCheck.Checked = False
                    End If
                    BillWisePrintForm.BranchCombo.Text = BranchCombo.Text
                    BillWisePrintForm.PartyTXT.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    BillWisePrintForm.PartyGroupTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    BillWisePrintForm.ComboBox1.Text = "Non Settled Vouchers"
                    BillWisePrintForm.StartDate.Value = StartDate.Value
                    BillWisePrintForm.EndDate.Value = EndDate.Value
                    ' A minimized bill-wise form is maximized instead of shown again; in both
                    ' cases its showtimer is enabled to start its own load.
                    If BillWisePrintForm.WindowState = FormWindowState.Minimized Then
                        BillWisePrintForm.WindowState = FormWindowState.Maximized
                        BillWisePrintForm.showtimer.Enabled = True
                    Else
                        BillWisePrintForm.Show()
                        BillWisePrintForm.showtimer.Enabled = True
                    End If

                Else
                    MsgBox("Please Select Customer or Supplier")
                End If
            End If
            Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Passes the current ledger, its group, the branch choice and the StartDate to EndDate range
    ''' to the standard statement form. It needs a current row and is blocked for the "POS" package.
    ''' </summary>
    Private Sub StdStateBtn_Click(sender As Object, e As EventArgs) Handles StdStateBtn.Click
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        ElseIf LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
            MsgBox("Please select an account.")
        Else
            StandardStatement.AccountNameLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            StandardStatement.cashorbanktxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value 'Group Text
            If AllCheck.Checked = True Then
                StandardStatement.AllCheck.Checked = True
            Else
                StandardStatement.AllCheck.Checked = False
            End If
            StandardStatement.BranchCombo.Text = BranchCombo.Text
            StandardStatement.StartDate.Value = StartDate.Value
            StandardStatement.EndDate.Value = EndDate.Value
            ' Restores a minimized statement form by maximizing it; otherwise it shows the form.
            ' The showtimer is enabled either way.
            If StandardStatement.WindowState = FormWindowState.Minimized Then
                StandardStatement.WindowState = FormWindowState.Maximized
                StandardStatement.showtimer.Enabled = True
            Else
                StandardStatement.Show()
                StandardStatement.showtimer.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each range button sets EndDate to TodayPicker and moves StartDate back: 0, 7, 30 or 365
    ''' days.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        StartDate.Value = TodayPicker.Value
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        StartDate.Value = TodayPicker.Value.AddDays(-7)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        StartDate.Value = TodayPicker.Value.AddDays(-30)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        StartDate.Value = TodayPicker.Value.AddDays(-365)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        StatementAllStd.Show()
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(LedgerHeadTblDataGridView)
    End Sub

    ''' <summary>
    ''' Copies only the visible columns of the grid, with a header row, into a new Excel workbook
    ''' and offers to save it as .xlsx.
    ''' </summary>
    Public Sub ExportVisibleColumnsToExcel(dgv As DataGridView)
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Add
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Sheets(1)

        Try
            ' Excel stays hidden while it is filled and closes in Finally, so the user sees only
            ' the save dialog.
            app.Visible = False ' Speed increased

            ' Step 1: Collect visible column indices
            Dim visibleColumnIndices As New List(Of Integer)
            For col As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(col).Visible Then
                    visibleColumnIndices.Add(col)
                End If
            Next

            ' Step 2: Prepare data array
            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleColumnIndices.Count
            ' VB array bounds are inclusive, so this gives rowCount + 1 rows (row 0 holds headers)
            ' and colCount columns; with 3 rows and 4 visible columns the array is 4 by 4 and
            ' fills A1:D4.
            Dim data(rowCount, colCount - 1) As Object

            ' Add headers
            For i As Integer = 0 To visibleColumnIndices.Count - 1
                data(0, i) = dgv.Columns(visibleColumnIndices(i)).HeaderText
            Next

            ' Add row data
            For row As Integer = 0 To rowCount - 1
                For i As Integer = 0 To visibleColumnIndices.Count - 1
                    ' Cells are written as text; a cell with no value stays Nothing, which leaves
                    ' its Excel cell empty.
                    data(row + 1, i) = dgv.Rows(row).Cells(visibleColumnIndices(i)).Value?.ToString()
                Next
            Next

            ' Step 3: Write to Excel
            Dim startCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(1, 1)
            Dim endCell As Microsoft.Office.Interop.Excel.Range = worksheet.Cells(rowCount + 1, colCount)
            Dim writeRange As Microsoft.Office.Interop.Excel.Range = worksheet.Range(startCell, endCell)

            ' One Value2 assignment writes the whole array, instead of one interop call per cell.
            writeRange.Value2 = data

            worksheet.Columns.AutoFit()

            ' Ask user where to save
            Dim saveDialog As New SaveFileDialog()
            saveDialog.Filter = "Excel Files (*.xlsx)|*.xlsx"
            saveDialog.FileName = "Report.xlsx"

            If saveDialog.ShowDialog() = DialogResult.OK Then
                workbook.SaveAs(saveDialog.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The workbook closes without saving in every case, because any wanted copy was
            ' already saved through the dialog. The COM objects are then released from the
            ' worksheet up to the application.
            workbook.Close(False)
            app.Quit()
            ReleaseObject(worksheet)
            ReleaseObject(workbook)
            ReleaseObject(app)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the runtime callable wrapper of a COM object, then forces a garbage collection each
    ''' time, whether or not the release succeeded.
    ''' </summary>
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
End Class
