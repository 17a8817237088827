' Builds an aging analysis of unsettled customer or supplier ledger entries and shows it in a
' ledger grid with a pinned totals row underneath. On load, the form adds the decimal total
' columns to LedgerHeadTbl, formats the grid, and fills the branch and employee pickers.
' GenerateBtn_Click loads ledger heads of the chosen type and queries the open entries with SQL.
' SummarizeBills sorts each entry into one of five age bands, and the form then filters to
' non-zero balances. Grid events queue UpdateVisibleTotals and SyncTotalsLayout so that the totals
' row keeps matching the visible rows, column widths, order and scroll offset.
Option Strict On
Option Explicit On
Imports System.ComponentModel
Imports System.Globalization
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits any edit still pending in a control, and EndEdit commits the current
        ' row, so UpdateAll sees every change.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Runs before MyBase.OnLoad raises Load, so the extra columns exist before
    ''' AgingAnalysisFrm_Load formats and clones the grid columns. The design-time check keeps the
    ''' designer from changing the dataset.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        If Not Me.DesignMode AndAlso LicenseManager.UsageMode <> LicenseUsageMode.Designtime Then
            ' Flat buttons with a fixed 0x1 item size leave the tab strip with no usable height,
            ' so pages are switched only in code through SelectedTab.
            With TabControl1
                .Appearance = TabAppearance.FlatButtons
                .SizeMode = TabSizeMode.Fixed
                .ItemSize = New Size(0, 1)
            End With
            Dim columns = DordaFenDBDataSet.LedgerHeadTbl.Columns
            For Each total In totalFields
                ' Contains keeps a repeated load from adding a column twice, which would throw a
                ' duplicate-name error.
                If Not columns.Contains(total) Then
                    columns.Add(total, GetType(Decimal))
                End If
            Next
        End If
        MyBase.OnLoad(e)

    End Sub


    Private Sub AgingAnalysisFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Formatting must run before InitializeTotalsGrid, because the totals columns copy each
        ' source column's Format when they are cloned.
        ConfigureAmountFormatting()
        InitializeTotalsGrid()
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        PopulateBranchOptions()
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Employees are loaded into a separate throwaway table so that the bound LedgerHeadTbl is
        ' left for GenerateBtn_Click to fill with customers or suppliers.
        Using employees As New DordaFenDBDataSet.LedgerHeadTblDataTable
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(employees, "Employee")
            PopulateEmployeeOptions(employees)
        End Using
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ConfigureAmountFormatting()
        ' The text box value is used as a .NET numeric format string, such as "N3". A blank value
        ' falls back to two decimals.
        Dim decimalFormat = MdiMainFrm.ComDesimalPlsTextBox.Text
        If String.IsNullOrWhiteSpace(decimalFormat) Then
            decimalFormat = "N2"
        End If

        For Each column As DataGridViewColumn In LedgerHeadTblDataGridView.Columns
            If Array.IndexOf(totalFields, column.DataPropertyName) >= 0 Then
                column.DefaultCellStyle.Format = decimalFormat
            End If
        Next
    End Sub

    Private Sub InitializeTotalsGrid()
        ' Returns early if the columns already exist, so a second call cannot clone the columns
        ' again.
        If TotalsDataGridView.Columns.Count > 0 Then
            Return
        End If

        For Each column As DataGridViewColumn In LedgerHeadTblDataGridView.Columns
            Dim totalColumn = CType(column.Clone, DataGridViewColumn)
            ' Clearing DataPropertyName keeps the clones unbound, because the totals grid holds
            ' one hand-filled row rather than data. The clone keeps the source column's Name, and
            ' SyncTotalsLayout and UpdateVisibleTotals use that Name to pair the columns.
            totalColumn.DataPropertyName = String.Empty
            totalColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            totalColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            If Array.IndexOf(totalFields, column.DataPropertyName) >= 0 Then
                totalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                totalColumn.DefaultCellStyle.Format = column.DefaultCellStyle.Format
            End If
            TotalsDataGridView.Columns.Add(totalColumn)
        Next

        With TotalsDataGridView.DefaultCellStyle
            .BackColor = SystemColors.ControlLight
            .ForeColor = SystemColors.ControlText
            ' Using the normal colours as the selection colours, and clearing CurrentCell below,
            ' stops the totals row from ever looking selected.
            .SelectionBackColor = SystemColors.ControlLight
            .SelectionForeColor = SystemColors.ControlText
            .Font = New Font(LedgerHeadTblDataGridView.Font, FontStyle.Bold)
        End With
        TotalsDataGridView.Rows.Add()
        TotalsDataGridView.Rows(0).Cells(0).Value = "Total"
        TotalsDataGridView.CurrentCell = Nothing

        UpdateVisibleTotals()
    End Sub

    Private Sub UpdateVisibleTotals()
        ' Does nothing until InitializeTotalsGrid has added the single totals row.
        If TotalsDataGridView.Rows.Count = 0 Then
            Return
        End If

        Dim totals As New Dictionary(Of String, Decimal)
        Dim totalColumns As New List(Of DataGridViewColumn)
        For Each column As DataGridViewColumn In LedgerHeadTblDataGridView.Columns
            If Array.IndexOf(totalFields, column.DataPropertyName) >= 0 Then
                totals.Add(column.DataPropertyName, 0D)
                totalColumns.Add(column)
            End If
        Next

        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            ' Only rows the user can see are counted, so the totals follow the binding source
            ' filter. The new-row placeholder is skipped as well.
            If row.IsNewRow OrElse Not row.Visible Then
                Continue For
            End If

            For Each column In totalColumns
                Dim cellValue = row.Cells(column.Index).Value
                ' Empty and DBNull cells add nothing. A column with only empty cells therefore
                ' shows 0, not a blank.
                If cellValue Is Nothing OrElse Convert.IsDBNull(cellValue) Then
                    Continue For
                End If
                totals(column.DataPropertyName) += Convert.ToDecimal(cellValue)
            Next
        Next

        For Each column In totalColumns
            TotalsDataGridView.Rows(0).Cells(column.Name).Value = totals(column.DataPropertyName)
        Next
        SyncTotalsLayout()
    End Sub

    Private Sub QueueVisibleTotalsUpdate()
        ' The pending flag merges a burst of ListChanged, binding and row-visibility events into
        ' one recalculation. BeginInvoke needs a window handle, so the call is skipped until the
        ' handle exists.
        If totalsUpdatePending OrElse Not IsHandleCreated OrElse IsDisposed OrElse Disposing Then
            Return
        End If
        If TotalsDataGridView Is Nothing OrElse TotalsDataGridView.Rows.Count = 0 Then
            Return
        End If
        totalsUpdatePending = True
        ' Posting to the message loop delays the sum until the current binding change has finished
        ' and the row visibility is final. The flag is cleared first, so a change made during the
        ' update can queue another one.
        BeginInvoke(CType(Sub()
                              totalsUpdatePending = False
                              If Not IsDisposed AndAlso Not Disposing Then
                                  UpdateVisibleTotals()
                              End If
                          End Sub, MethodInvoker))
    End Sub

    Private Sub LedgerHeadTblBindingSource_ListChanged(sender As Object, e As ListChangedEventArgs) Handles LedgerHeadTblBindingSource.ListChanged
        QueueVisibleTotalsUpdate()
    End Sub

    Private Sub LedgerHeadTblDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles LedgerHeadTblDataGridView.DataBindingComplete
        QueueVisibleTotalsUpdate()
    End Sub

    Private Sub LedgerHeadTblDataGridView_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles LedgerHeadTblDataGridView.RowStateChanged
        ' Only visibility changes affect the sums. Selection and other row state changes are
        ' ignored.
        If (e.StateChanged And DataGridViewElementStates.Visible) <> 0 Then
            QueueVisibleTotalsUpdate()
        End If
    End Sub
    Private Sub SyncTotalsLayout()
        If TotalsDataGridView Is Nothing OrElse TotalsDataGridView.Columns.Count = 0 Then
            Return
        End If
        Dim verticalScrollBarWidth = 0
        ' The grid's own vertical scroll bar is found among its child controls. Padding the panel
        ' by its width keeps the totals columns lined up with the data columns above.
        For Each childControl As Control In LedgerHeadTblDataGridView.Controls
            If TypeOf childControl Is VScrollBar AndAlso childControl.Visible Then
                verticalScrollBarWidth = childControl.Width
            End If
        Next

        TotalsPanel.Padding = New Padding(0, 0, verticalScrollBarWidth, 0)
        TotalsDataGridView.RowHeadersVisible = LedgerHeadTblDataGridView.RowHeadersVisible
        TotalsDataGridView.RowHeadersWidth = LedgerHeadTblDataGridView.RowHeadersWidth

        For Each column As DataGridViewColumn In LedgerHeadTblDataGridView.Columns
            ' Looks up the totals column by Name. This works because InitializeTotalsGrid built
            ' the totals grid by cloning the same columns in the same order.
            Dim totalColumn = TotalsDataGridView.Columns(column.Name)
            totalColumn.Width = column.Width
            totalColumn.Visible = column.Visible
            totalColumn.DisplayIndex = column.DisplayIndex
        Next

        ' Copying the scroll offset keeps the totals under the right columns when the ledger grid
        ' is scrolled sideways.
        TotalsDataGridView.HorizontalScrollingOffset =
            LedgerHeadTblDataGridView.HorizontalScrollingOffset
    End Sub

    Private Sub LedgerHeadTblDataGridView_Scroll(sender As Object, e As ScrollEventArgs) Handles LedgerHeadTblDataGridView.Scroll
        SyncTotalsLayout()
    End Sub

    Private Sub LedgerHeadTblDataGridView_ColumnLayoutChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles LedgerHeadTblDataGridView.ColumnWidthChanged, LedgerHeadTblDataGridView.ColumnDisplayIndexChanged
        SyncTotalsLayout()
    End Sub

    Private Sub LedgerHeadTblDataGridView_ColumnStateChanged(sender As Object, e As DataGridViewColumnStateChangedEventArgs) Handles LedgerHeadTblDataGridView.ColumnStateChanged
        ' Hiding or showing a ledger column has to hide or show its total too. Other state changes
        ' are ignored.
        If (e.StateChanged And DataGridViewElementStates.Visible) <> 0 Then
            SyncTotalsLayout()
        End If
    End Sub

    Private Sub LedgerHeadTblDataGridView_Layout(sender As Object, e As LayoutEventArgs) Handles LedgerHeadTblDataGridView.Layout
        SyncTotalsLayout()
    End Sub

    Private Sub LedgerHeadTblDataGridView_RowHeadersWidthChanged(sender As Object, e As EventArgs) Handles LedgerHeadTblDataGridView.RowHeadersWidthChanged
        SyncTotalsLayout()
    End Sub

    Private Sub PopulateEmployeeOptions(employees As DataTable)
        Dim employeeOptions As New DataTable()
        employeeOptions.Columns.Add("LedName", GetType(String))
        employeeOptions.Columns.Add("IsAllEmployees", GetType(Boolean))
        ' The boolean column marks the "All Employees" entry. ValueMember exposes it as
        ' SelectedValue, and the employee name is read from the combo's Text.
        employeeOptions.Rows.Add("All Employees", True)

        ' Filters by ledger type again and sorts by name, skipping blank names.
        For Each employee As DataRow In employees.Select("LedLedgerType = 'Employee'", "LedName")
            Dim employeeName = Convert.ToString(employee("LedName"))
            If String.IsNullOrWhiteSpace(employeeName) Then
                Continue For
            End If
            employeeOptions.Rows.Add(employeeName, False)
        Next

        ' The DataSource is detached before the members are changed, so the combo never binds with
        ' a mismatched DisplayMember or ValueMember.
        EmployeeCombo.DataSource = Nothing
        EmployeeCombo.DisplayMember = "LedName"
        EmployeeCombo.ValueMember = "IsAllEmployees"
        EmployeeCombo.DataSource = employeeOptions
        EmployeeCombo.SelectedIndex = 0
    End Sub

    Private Sub ApplyEmployeeFilter(employeeName As String, allEmployees As Boolean, Optional hideZeroBalances As Boolean = False)
        If allEmployees Then
            LedgerHeadTblBindingSource.RemoveFilter()
        Else
            ' Single quotes are doubled for the DataView expression syntax, so O'Neil becomes
            ' '[LedDefaultSalesMan] = 'O''Neil''.
            LedgerHeadTblBindingSource.Filter =
                "[LedDefaultSalesMan] = '" &
                employeeName.Replace("'", "''") & "'"
        End If

        ' Adds the balance test to any employee filter. After RemoveFilter, the current filter is
        ' empty, so the balance test is used on its own.
        If hideZeroBalances Then
            Dim currentFilter = LedgerHeadTblBindingSource.Filter
            LedgerHeadTblBindingSource.Filter =
                If(String.IsNullOrEmpty(currentFilter),
                   "[LedStatementBalance] <> 0",
                   "(" & currentFilter & ") AND [LedStatementBalance] <> 0")
        End If
    End Sub

    Private Sub PopulateBranchOptions()
        ' The current text is captured before the rebuild, so a branch that is still listed stays
        ' selected. Otherwise the selection falls back to index 0, "All Branches".
        Dim selectedBranch = BranchCombo.Text
        Dim branchOptions As New DataTable()
        branchOptions.Columns.Add("BranchName", GetType(String))
        branchOptions.Columns.Add("IsAllBranches", GetType(Boolean))
        branchOptions.Rows.Add("All Branches", True)

        Dim selectedBranchIndex As Integer = 0
        For Each branch As DataRow In DordaFenDBDataSet.BranchHeadTbl.Rows
            Dim branchName = Convert.ToString(branch("BranchName"))
            If String.IsNullOrWhiteSpace(branchName) Then
                Continue For
            End If
            branchOptions.Rows.Add(branchName, False)
            If branchName = selectedBranch Then
                ' Combo items follow the table's row order, so the last row index is also the
                ' combo index.
                selectedBranchIndex = branchOptions.Rows.Count - 1
            End If
        Next

        BranchCombo.DataSource = Nothing
        BranchCombo.DisplayMember = "BranchName"
        BranchCombo.ValueMember = "IsAllBranches"
        BranchCombo.DataSource = branchOptions
        BranchCombo.SelectedIndex = selectedBranchIndex
    End Sub

    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            ' Loads ledger heads of the type typed in the toolbar, and shows any database error in
            ' a message box.
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SelectReportCompany(selectedBranch As String, allBranches As Boolean)
        Dim allCompanyRows = DordaFenDBDataSet.CompanyTBL.Select(Nothing, "ComID ASC")
        ' Keeps a company row if it has a name or an address, or if it has a non-empty logo. A row
        ' with no name, no address and no logo is never picked.
        Dim companyRows = allCompanyRows _
            .Where(Function(row) _
                Not (String.IsNullOrWhiteSpace(Convert.ToString(row("ComName"))) _
                    AndAlso String.IsNullOrWhiteSpace(Convert.ToString(row("ComAddress")))) _
                OrElse (Not row.IsNull("ComLogo") AndAlso DirectCast(row("ComLogo"), Byte()).Length > 0)) _
            .ToArray

        Dim branchNames As New List(Of String)
        ' For all branches, a "Main Branch" company is tried first, then each branch in BranchID
        ' order. The first company whose trimmed name matches case-insensitively is used.
        If allBranches Then
            branchNames.Add("Main Branch")
            Dim branchRows = DordaFenDBDataSet.BranchHeadTbl.Select(Nothing, "BranchID ASC")
            For Each branchRow In branchRows
                branchNames.Add(Convert.ToString(branchRow("BranchName")))
            Next
        Else
            branchNames.Add(selectedBranch)
        End If

        Dim selectedCompany As DataRow = Nothing
        For Each branch In branchNames
            If String.IsNullOrWhiteSpace(branch) Then
                Continue For
            End If
            branch = branch.Trim
            selectedCompany = companyRows.FirstOrDefault(
                Function(row) String.Equals(
                    Convert.ToString(
                        row("ComName")).Trim, branch, StringComparison.InvariantCultureIgnoreCase))
            If selectedCompany IsNot Nothing Then
                Exit For
            End If
        Next

        ' If no name matches, all branches falls back to the lowest ComID. A single branch with no
        ' match gets no company, and the '1 = 0' filter below hides every company row.
        If allBranches AndAlso selectedCompany Is Nothing Then
            selectedCompany = companyRows.FirstOrDefault
        End If

        CompanyTBLBindingSource.Filter =
            If(selectedCompany Is Nothing, "1 = 0",
                "[ComID] = " & CInt(selectedCompany("ComID")).ToString(
                    CultureInfo.InvariantCulture))
    End Sub

    Private Sub GenerateBtn_Click(sender As Object, e As EventArgs) Handles GenerateBtn.Click
        Dim groupName As String
        ' The combo text chooses the ledger type used both for LedgerHeadTbl and for LedGroup in
        ' the query. Any other text stops the generation before anything is reset.
        Select Case PartyCombo.Text
            Case "Customers"
                groupName = "Customer"
            Case "Suppliers"
                groupName = "Supplier"
            Case Else
                MessageBox.Show(Me, "Please select Customers or Suppliers first.",
                                "Aging analysis", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
        End Select

        Try
            ' Clears the previous result and the statement tab before querying, so a failed run
            ' cannot leave old bills open to tracking.
            generatedBills = Nothing
            TrackBtn.Enabled = False
            TrackingGrid.DataSource = Nothing
            TrackingHeading.Text = "Statement of Account"
            TrackingTotal.Text = String.Empty
            TabControl1.SelectedTab = TabPage1

            Dim employeeName = EmployeeCombo.Text
            ' SelectedValue is the IsAllEmployees flag from PopulateEmployeeOptions. A missing
            ' value counts as a single employee.
            Dim allEmployees = EmployeeCombo.SelectedValue IsNot Nothing AndAlso
                Convert.ToBoolean(EmployeeCombo.SelectedValue)
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.FillByLedLedgerType(
                DordaFenDBDataSet.LedgerHeadTbl, groupName)
            ' This first filter leaves out the zero-balance test, because balances are only set
            ' after SummarizeBills runs.
            ApplyEmployeeFilter(employeeName, allEmployees)

            Dim selectedBranch = BranchCombo.Text
            Dim allBranches = BranchCombo.SelectedValue IsNot Nothing AndAlso
                Convert.ToBoolean(BranchCombo.SelectedValue)
            CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
            SelectReportCompany(selectedBranch, allBranches)

            Dim fromDate = VeryOldDatePicker.Value
            Dim asOfDate = AsOfDateTimePicker.Value

            Dim bills As New DataTable
            Using cn As New SqlConnection(Form1.DTConText.Text)
                ' Selects unsettled entries dated from the very-old date through the as-of date,
                ' leaving out return and journal vouchers. AgeDays counts day boundaries from the
                ' entry date to the as-of date. The bit parameters turn off the branch and
                ' employee tests when "all" is chosen.
                Dim sql As String =
                    "SELECT lh.LedID AS LedgerHeadID, lm.LedID AS EntryID, " &
                        "lm.LedDate, lm.LedBranch, lm.LedVoucherName, " &
                        "lm.LedVoucherNumber, lm.LedDr, lm.LedCr, " &
                        "lm.LedSettledAmt, " &
                        "COALESCE(lm.LedBalanceAmt, 0) AS LedBalanceAmt, " &
                        "lm.LedStatus, lm.LedChqNo, " &
                        "DATEDIFF(DAY, lm.LedDate, @AsOfDate) AS AgeDays " &
                    "FROM LedgerMainTBL AS lm " &
                    "INNER JOIN LedgerHeadTbl AS lh " &
                        "ON lh.LedName = lm.LedLedgerName " &
                        "AND lh.LedLedgerType = @LedGroup " &
                    "WHERE (@AllBranches = 1 OR lm.LedBranch = @LedBranch) " &
                        "AND lm.LedGroup = @LedGroup " &
                        "AND (@AllEmployees = 1 " &
                            "OR lh.LedDefaultSalesMan = @EmployeeName) " &
                        "AND lm.LedStatus = 'Non Settled' " &
                        "AND lm.LedDate BETWEEN @FromDate AND @AsOfDate " &
                        "AND (lm.LedVoucherType IS NULL " &
                            "OR lm.LedVoucherType NOT IN " &
                                "('Sales Return', 'Purchase Return', 'Journal'))"
                Using cmd As New SqlCommand(sql, cn)
                    cmd.Parameters.Add("@LedBranch", SqlDbType.NVarChar, 50).Value = selectedBranch
                    cmd.Parameters.Add("@AllBranches", SqlDbType.Bit).Value = allBranches
                    cmd.Parameters.Add("@LedGroup", SqlDbType.NVarChar, 50).Value = groupName
                    cmd.Parameters.Add("@AllEmployees", SqlDbType.Bit).Value = allEmployees
                    cmd.Parameters.Add("@EmployeeName", SqlDbType.NVarChar, 50).Value = employeeName
                    cmd.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = fromDate
                    cmd.Parameters.Add("@AsOfDate", SqlDbType.DateTime).Value = asOfDate
                    cn.Open()
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(bills)
                    End Using
                End Using
            End Using

            ' Balances are applied first, so the second filter can hide ledgers whose total stays
            ' zero.
            ApplyBalances(SummarizeBills(bills))
            ApplyEmployeeFilter(employeeName, allEmployees, hideZeroBalances:=True)
            CaptureAgingReportContext()

            ' Keeps the fetched bills, which now carry AgingBand, sorted by LedgerHeadID for later
            ' tracking.
            generatedBills = New DataView(bills, String.Empty,
                                          "LedgerHeadID", DataViewRowState.CurrentRows)
            ' Tracking is allowed only if some ledger is still visible after the zero-balance
            ' filter.
            TrackBtn.Enabled = LedgerHeadTblBindingSource.Count > 0
            TabControl1.SelectedTab = TabPage1
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Function SummarizeBills(bills As DataTable) As DataTable
        Dim totals As New DataTable
        totals.Columns.Add("LedgerHeadID", GetType(Integer))
        ' Every amount column defaults to 0, so a new summary row can be added to with no null
        ' checks.
        totals.Columns.Add("CalculatedTotal", GetType(Decimal)).DefaultValue = 0D
        For Each total In totalFields.Skip(1)
            totals.Columns.Add(total, GetType(Decimal)).DefaultValue = 0D
        Next
        ' The primary key lets Rows.Find reuse one summary row for each ledger head.
        totals.PrimaryKey = New DataColumn() {totals.Columns("LedgerHeadID")}
        ' Adds the band label to the caller's bills table itself, so the table passed in must not
        ' already have an AgingBand column.
        bills.Columns.Add("AgingBand", GetType(String))

        For Each bill As DataRow In bills.Rows
            Dim ledgerHeadID = CInt(bill("LedgerHeadID"))
            Dim total = totals.Rows.Find(ledgerHeadID)
            If total Is Nothing Then
                total = totals.NewRow
                total("LedgerHeadID") = ledgerHeadID
                totals.Rows.Add(total)
            End If

            Dim ageDays = CInt(bill("AgeDays"))
            Dim bucketIndex As Integer
            ' Bands cover 0-30, 31-60, 61-90 and 91-120 days, and any other value goes to band 4.
            ' For example, 45 days is band 1, so its amount goes into totalFields(2).
            Select Case ageDays
                Case 0 To 30
                    bucketIndex = 0
                Case 31 To 60
                    bucketIndex = 1
                Case 61 To 90
                    bucketIndex = 2
                Case 91 To 120
                    bucketIndex = 3
                Case Else
                    bucketIndex = 4
            End Select
            ' COALESCE in the query turns a NULL balance into 0, so CDec does not fail here.
            Dim agingValue = CDec(bill("LedBalanceAmt"))
            Dim columnName As String = totalFields(bucketIndex + 1)
            ' For example, a ledger with 100 at 10 days and 50 at 45 days ends with
            ' CalculatedTotal 150, totalFields(1) 100 and totalFields(2) 50.
            total("CalculatedTotal") = CDec(total("CalculatedTotal")) + agingValue
            total(columnName) = CDec(total(columnName)) + agingValue
            bill("AgingBand") = agingBandLabels(bucketIndex)
        Next

        Return totals
    End Function
End Class
End Namespace
