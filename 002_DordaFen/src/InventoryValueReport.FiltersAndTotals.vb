' Builds the inventory value report grid from ItemHeadTbl and manages the controls that shape it.
' Column visibility follows the pending, total-only and category options. The category and
' manufacturer combos merge lookup-table values with values found on items. RefreshInventoryTotals
' copies the rows that pass the stock-class and attribute filters into a new display table, with a
' per-unit cost and a trailing grand-total row that header sorting keeps last. The shared field
' inventoryTotalRowStyle stays Nothing until InitializeInventoryTotals runs, and most handlers use
' it as a ready flag so that events raised during setup or data loading do not rebuild the table
' too early.
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A pending column is shown only when PendingCheckBox is checked; in total-only mode it also
    ''' needs a name starting with "Total". For example, with both options on, "TotalPendingQty"
    ''' stays visible and "OpeningPendingQty" is hidden.
    ''' </summary>
    Private Sub UpdatePendingColumnVisibility()
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            If column.DataPropertyName.IndexOf("Pending", StringComparison.OrdinalIgnoreCase) >= 0 Then
                column.Visible = PendingCheckBox.Checked _
                    AndAlso (Not ShowTotalOnlyRadio.Checked OrElse column.DataPropertyName.StartsWith("Total", StringComparison.OrdinalIgnoreCase))
            End If
        Next
    End Sub

    Private Sub PendingCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PendingCheckBox.CheckedChanged
        UpdatePendingColumnVisibility()
    End Sub

    Private Sub UpdateReportColumnVisibility()
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            Dim propertyName As String = column.DataPropertyName
            ' Pending columns are left alone here because UpdatePendingColumnVisibility owns their
            ' visibility, and overriding it would undo the PendingCheckBox rule.
            If propertyName.IndexOf("Pending", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Continue For
            End If

            If propertyName.StartsWith("Opening", StringComparison.OrdinalIgnoreCase) OrElse propertyName.StartsWith("CurrentPeriod", StringComparison.OrdinalIgnoreCase) Then
                column.Visible = Not ShowTotalOnlyRadio.Checked
            End If
        Next
    End Sub

    Private Sub ReportView_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ShowAll.CheckedChanged,
        ShowTotalOnlyRadio.CheckedChanged
        ' Both radios raise CheckedChanged while the form is built, and this guard ignores them
        ' until InitializeInventoryTotals has run.
        If inventoryTotalRowStyle Is Nothing Then Return
        UpdatePendingColumnVisibility()
        UpdateReportColumnVisibility()
    End Sub

    Private Sub UpdateCategoryColumnVisibility()
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return

        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            ' The match is exact and case-sensitive on the DataPropertyName; any other column
            ' keeps its current visibility.
            Select Case column.DataPropertyName
                Case "ItemMode"
                    column.Visible = ShowCategoryColumns.Checked
                Case "ItemUnit"
                    column.Visible = ShowCategoryColumns.Checked
                Case "ItemCategory"
                    column.Visible = ShowCategoryColumns.Checked
                Case "ItemManufacturer"
                    column.Visible = ShowCategoryColumns.Checked
            End Select
        Next
    End Sub
    Private Sub ShowCategoryColumns_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ShowCategoryColumns.CheckedChanged
        UpdateCategoryColumnVisibility()
    End Sub

    Private Sub RefreshInventoryAttributeFilters()
        ' Rebinding a combo raises SelectedIndexChanged and the handlers can call back here, so
        ' the flag blocks re-entry and makes the filter handlers skip the rebuild. Finally clears
        ' it even if population throws.
        If inventoryAttributeFiltersUpdating Then Return

        inventoryAttributeFiltersUpdating = True
        Try
            PopulateInventoryAttributeFilter(CatergoryNm, DordaFenDBDataSet.CategoryHead, "CategoryName", "ItemCategory", "All categories")
            PopulateInventoryAttributeFilter(Manufacturer, DordaFenDBDataSet.ManufacturerTbl, "ManufacturerName", "ItemManufacturer", "All manufacturers")
        Finally
            inventoryAttributeFiltersUpdating = False
        End Try
    End Sub

    Private Sub PopulateInventoryAttributeFilter(ByVal combo As ComboBox, ByVal lookup As DataTable, ByVal lookupField As String, ByVal itemField As String, ByVal allCaption As String)
        ' The old selection is captured before DataSource is cleared, so the same value can be
        ' selected again after the rebuild.
        Dim previous As InventoryAttributeFilterOption = TryCast(combo.SelectedItem, InventoryAttributeFilterOption)
        ' Case-insensitive and sorted, so entries differing only in case collapse; the first
        ' spelling added wins, and lookup rows are read first. For example, lookup "Tools", items
        ' "tools " and "" give All, (Not specified), Tools.
        Dim values As New SortedSet(Of String)(StringComparer.CurrentCultureIgnoreCase)
        Dim hasBlank As Boolean = False

        For Each row As DataRow In lookup.Rows
            If row.RowState <> DataRowState.Deleted Then
                Dim value As String = Convert.ToString(row(lookupField)).Trim()
                If value.Length > 0 Then values.Add(value)
            End If
        Next

        For Each row As DataRow In DordaFenDBDataSet.ItemHeadTbl.Rows
            If row.RowState <> DataRowState.Deleted Then
                Dim value As String = Convert.ToString(row(itemField)).Trim()
                ' A blank value on an item is not added as a value; it adds the "(Not specified)"
                ' option, whose Value is an empty string.
                If value.Length = 0 Then
                    hasBlank = True
                Else
                    values.Add(value)
                End If
            End If
        Next

        ' The previous value is kept as an option even if no row uses it any more, so a rebuild
        ' never silently widens the filter.
        If previous IsNot Nothing AndAlso previous.Value IsNot Nothing Then
            If previous.Value.Length = 0 Then hasBlank = True Else values.Add(previous.Value)
        End If

        ' The "All" option has a Nothing Value, and the matching and caption functions read
        ' Nothing as "no filter".
        Dim options As New List(Of InventoryAttributeFilterOption) From {
            New InventoryAttributeFilterOption(allCaption, Nothing)
        }
        If hasBlank Then options.Add(New InventoryAttributeFilterOption("(Not specified)", String.Empty))
        For Each value As String In values
            options.Add(New InventoryAttributeFilterOption(value, value))
        Next

        ' FindIndex returns -1 when nothing matches, and Math.Max below turns that into the "All"
        ' entry at index 0.
        Dim selectIndex As Integer = 0
        If previous IsNot Nothing AndAlso previous.Value IsNot Nothing Then
            selectIndex = options.FindIndex(Function([option]) [option].Value IsNot Nothing AndAlso StringComparer.CurrentCultureIgnoreCase.Equals([option].Value, previous.Value))
        End If

        combo.BeginUpdate()
        Try
            ' DataSource is cleared before DisplayMember and ValueMember are set, so those are in
            ' place when the new list is bound.
            combo.DataSource = Nothing
            combo.DisplayMember = "Caption"
            combo.ValueMember = "Value"
            combo.DropDownStyle = ComboBoxStyle.DropDownList
            combo.AutoCompleteSource = AutoCompleteSource.ListItems
            combo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            combo.DataSource = options
            combo.SelectedIndex = Math.Max(0, selectIndex)
        Finally
            combo.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for every value when "All" or nothing is selected. The "(Not specified)" option
    ''' matches DBNull and blank values, because Convert.ToString turns DBNull into an empty string
    ''' before Trim.
    ''' </summary>
    Private Shared Function MatchesInventoryAttribute(ByVal value As Object, ByVal combo As ComboBox) As Boolean
        Dim option_ As InventoryAttributeFilterOption = TryCast(combo.SelectedItem, InventoryAttributeFilterOption)
        If option_ Is Nothing OrElse option_.Value Is Nothing Then Return True
        Return StringComparer.CurrentCultureIgnoreCase.Equals(Convert.ToString(value).Trim(), option_.Value)
    End Function

    Private Shared Function InventoryAttributeFilterCaption(ByVal combo As ComboBox) As String
        Dim option_ As InventoryAttributeFilterOption = TryCast(combo.SelectedItem, InventoryAttributeFilterOption)
        ' Gives "All" for the "All" entry or an empty combo, and the visible caption for any
        ' specific choice, including "(Not specified)".
        Return If(option_ IsNot Nothing AndAlso option_.Value IsNot Nothing, option_.Caption, "All")
    End Function

    Private Sub InventoryAttributeFilter_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CatergoryNm.SelectedIndexChanged,
        Manufacturer.SelectedIndexChanged
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        ' Skips events raised while the combos are rebuilt, before initialization, and during
        ' disposal, when the grid may no longer be usable.
        If inventoryAttributeFiltersUpdating OrElse inventoryTotalRowStyle Is Nothing OrElse IsDisposed OrElse Disposing Then Return
        RefreshInventoryTotals()
    End Sub

    Private Sub InventoryAttributeLookups_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles CategoryHeadBindingSource.ListChanged,
        ManufacturerTblBindingSource.ListChanged
        If inventoryAttributeFiltersUpdating OrElse inventoryTotalRowStyle Is Nothing OrElse IsDisposed OrElse Disposing Then Return

        ' A change to a category or manufacturer lookup can add or remove combo options, so the
        ' combos are rebuilt first and the totals are recomputed afterwards against the restored
        ' selections. Other change types such as moves are ignored.
        Select Case e.ListChangedType
            Case ListChangedType.ItemAdded,
                 ListChangedType.ItemDeleted,
                 ListChangedType.ItemChanged,
                 ListChangedType.Reset
                RefreshInventoryAttributeFilters()
                RefreshInventoryTotals()
        End Select
    End Sub

    Private Function MatchesStockClass(ByVal item As DataRowView) As Boolean
        ' A DBNull TotalValue counts as zero, so such items fall under "Stock Zero Items". The
        ' class is decided by value, not quantity.
        Dim stockValue As Decimal = If(IsDBNull(item("TotalValue")), 0D, CDec(item("TotalValue")))
        ' This compares the combo's Text with exact captions; "All" or any other text lets every
        ' row through.
        Select Case StockClassCmb.Text
            Case "Stock Available Items"
                Return stockValue > 0D
            Case "Stock Negative Items"
                Return stockValue < 0D
            Case "Stock Zero Items"
                Return stockValue = 0D
            Case Else
                Return True
        End Select
    End Function

    Private Sub StockClassCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StockClassCmb.SelectedIndexChanged
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        If inventoryTotalRowStyle Is Nothing OrElse IsDisposed OrElse Disposing Then Return
        RefreshInventoryTotals()
    End Sub

    Private Sub InitializeInventoryTotals()
        ' The filters are filled before the first refresh so that MatchesInventoryAttribute sees a
        ' real selection.
        EnsureInventoryCostColumn()
        RefreshInventoryAttributeFilters()
        ' Setting StockClassCmb here raises SelectedIndexChanged, but inventoryTotalRowStyle is
        ' still Nothing, so that handler returns instead of building totals early.
        If StockClassCmb.SelectedIndex < 0 Then StockClassCmb.SelectedItem = "All"

        ' The bold font is kept in a field because the style refers to it, and it is disposed with
        ' the form.
        inventoryTotalFont = New Drawing.Font(ItemHeadTblDataGridView.Font, FontStyle.Bold)
        inventoryTotalRowStyle = New DataGridViewCellStyle() With {
            .BackColor = Color.FromArgb(255, 242, 204),
            .ForeColor = Color.Black,
            .SelectionBackColor = SystemColors.InactiveCaption,
            .SelectionForeColor = Color.Black,
            .Font = inventoryTotalFont
        }

        ' Programmatic sort mode stops the grid from sorting on its own. Sorting goes through
        ' ApplyInventoryDisplaySort, which keeps the total row at the bottom.
        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            column.SortMode = DataGridViewColumnSortMode.Programmatic
        Next

        RefreshInventoryTotals()
    End Sub

    ''' <summary>
    ''' A new table is built on every call rather than edited in place. Every grid column except the
    ''' cost column must name a column of ItemHeadTbl, and no two grid columns may share a
    ''' DataPropertyName; the table also needs ItemName, TotalQty and TotalValue.
    ''' </summary>
    Private Sub RefreshInventoryTotals()
        Dim sourceTable As DataTable = DordaFenDBDataSet.ItemHeadTbl
        Dim totalTable As New DataTable("InventoryReport") With {
            .Locale = sourceTable.Locale,
            .CaseSensitive = sourceTable.CaseSensitive
        }

        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            If column.DataPropertyName = InventoryCostPerUnitColumn Then Continue For

            Dim sourceColumn As DataColumn = sourceTable.Columns(column.DataPropertyName)
            totalTable.Columns.Add(sourceColumn.ColumnName, sourceColumn.DataType)
        Next

        ' The cost-per-unit column is computed here and not copied from the source, which is why
        ' the loop above skips it.
        totalTable.Columns.Add(InventoryCostPerUnitColumn, GetType(Decimal))
        totalTable.Columns.Add(InventoryTotalRowColumn, GetType(Boolean)).DefaultValue = False

        Dim totalRow As DataRow = totalTable.NewRow()
        totalRow("ItemName") = "GRAND TOTAL"
        totalRow(InventoryTotalRowColumn) = True

        ' Every Decimal column of the total row starts at zero, so the sums below can add without
        ' null checks; non-Decimal columns other than the name stay DBNull.
        For Each column As DataColumn In totalTable.Columns
            If column.DataType Is GetType(Decimal) Then
                totalRow(column) = 0D
            End If
        Next

        totalTable.BeginLoadData()
        Try
            ' Reading ItemHeadTblBindingSource.List rather than the table means rows already
            ' removed by the binding source's own filter are left out of the report.
            For Each sourceRowView As DataRowView In ItemHeadTblBindingSource.List
                If Not MatchesStockClass(sourceRowView) OrElse
                   Not MatchesInventoryAttribute(sourceRowView("ItemCategory"), CatergoryNm) OrElse
                   Not MatchesInventoryAttribute(sourceRowView("ItemManufacturer"), Manufacturer) Then Continue For

                Dim targetRow As DataRow = totalTable.NewRow()
                For Each column As DataColumn In totalTable.Columns
                    If column.ColumnName = InventoryTotalRowColumn OrElse column.ColumnName = InventoryCostPerUnitColumn Then Continue For

                    Dim value As Object = sourceRowView(column.ColumnName)
                    targetRow(column) = value

                    ' Null cells are copied as DBNull but skipped in the sum, so a missing value
                    ' adds nothing to the total.
                    If column.DataType Is GetType(Decimal) AndAlso Not IsDBNull(value) Then
                        totalRow(column) = CDec(totalRow(column)) + CDec(value)
                    End If
                Next
                targetRow(InventoryCostPerUnitColumn) = CalculateInventoryCostPerUnit(targetRow)
                totalTable.Rows.Add(targetRow)
            Next

            ' The total row's per-unit cost is derived from the summed quantity and value, giving
            ' a weighted average. For example, rows of 2 units worth 10 and 3 units worth 30 sum
            ' to 5 units worth 40, so the result is 8, not 5 plus 10.
            totalRow(InventoryCostPerUnitColumn) = CalculateInventoryCostPerUnit(totalRow)
            totalTable.Rows.Add(totalRow)
        Finally
            totalTable.EndLoadData()
        End Try

        ' The old table is disposed only after the grid has been rebound to the new view, so the
        ' grid never points at a disposed view.
        Dim previousTable As DataTable = inventoryDisplayTable
        inventoryDisplayTable = totalTable
        ApplyInventoryDisplaySort()
        ItemHeadTblDataGridView.DataSource = inventoryDisplayTable.DefaultView

        If previousTable IsNot Nothing Then previousTable.Dispose()
    End Sub

    Private Shared Function CalculateInventoryCostPerUnit(ByVal row As DataRow) As Object
        ' Returns DBNull when either figure is missing or the quantity is zero, which avoids a
        ' division by zero.
        If row.IsNull("TotalQty") OrElse row.IsNull("TotalValue") Then Return DBNull.Value

        Dim quantity As Decimal = CDec(row("TotalQty"))
        If quantity = 0D Then Return DBNull.Value

        Return CDec(row("TotalValue")) / quantity
    End Function

    Private Sub InventoryItems_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles ItemHeadTblBindingSource.ListChanged
        ' Fills in InventoryValueReport_Load raise Reset here after initialization, and that is
        ' what first fills the report with loaded data.
        If inventoryTotalRowStyle Is Nothing OrElse IsDisposed OrElse Disposing Then Return

        Select Case e.ListChangedType
            Case ListChangedType.ItemAdded,
                 ListChangedType.ItemDeleted,
                 ListChangedType.ItemChanged,
                 ListChangedType.Reset
                ' A change to any other single field cannot alter the combo options, so only the
                ' totals are rebuilt. A change to category or manufacturer, an add, a delete or a
                ' reset also rebuilds the filters.
                If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.PropertyDescriptor IsNot Nothing AndAlso
                   e.PropertyDescriptor.Name <> "ItemCategory" AndAlso e.PropertyDescriptor.Name <> "ItemManufacturer" Then
                    RefreshInventoryTotals()
                    Return
                End If
                RefreshInventoryAttributeFilters()
                RefreshInventoryTotals()
        End Select
    End Sub

    Private Sub ApplyInventoryDisplaySort()
        ' The total-row flag is always the first sort key, ascending, so False rows come before
        ' the single True row whatever the user's sort is. Brackets allow column names that
        ' contain spaces.
        Dim sort As String = "[" & InventoryTotalRowColumn & "] ASC"
        If Not String.IsNullOrEmpty(inventorySortField) Then
            sort &= ", [" & inventorySortField & "] " & If(inventorySortDescending, "DESC", "ASC")
        End If

        inventoryDisplayTable.DefaultView.Sort = sort
        ' The header glyphs are set by hand because programmatic sort mode does not draw them.
        For Each column As DataGridViewColumn In ItemHeadTblDataGridView.Columns
            column.HeaderCell.SortGlyphDirection = If(column.DataPropertyName = inventorySortField,
                If(inventorySortDescending, SortOrder.Descending, SortOrder.Ascending),
                SortOrder.None)
        Next
    End Sub

    Private Sub InventoryGrid_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles ItemHeadTblDataGridView.ColumnHeaderMouseClick
        ' Clicking the same column again flips the direction, while a new column starts ascending.
        ' A column with no DataPropertyName clears the user sort, because an empty field is left
        ' out of the sort string.
        If e.ColumnIndex < 0 OrElse e.Button <> MouseButtons.Left OrElse inventoryDisplayTable Is Nothing Then Return

        Dim fieldName As String = ItemHeadTblDataGridView.Columns(e.ColumnIndex).DataPropertyName
        If fieldName = inventorySortField Then
            inventorySortDescending = Not inventorySortDescending
        Else
            inventorySortField = fieldName
            inventorySortDescending = False
        End If

        ApplyInventoryDisplaySort()
    End Sub

    Private Sub InventoryGrid_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles ItemHeadTblDataGridView.DataBindingComplete
        ' The sort puts the total row last, so only the last grid row is checked. The column check
        ' covers a grid bound to a table without the flag.
        If inventoryTotalRowStyle Is Nothing OrElse ItemHeadTblDataGridView.Rows.Count = 0 Then Return

        Dim totalGridRow As DataGridViewRow = ItemHeadTblDataGridView.Rows(ItemHeadTblDataGridView.Rows.Count - 1)
        Dim item As DataRowView = TryCast(totalGridRow.DataBoundItem, DataRowView)
        If item Is Nothing OrElse Not item.Row.Table.Columns.Contains(InventoryTotalRowColumn) Then Return
        If Not CBool(item(InventoryTotalRowColumn)) Then Return

        totalGridRow.DefaultCellStyle = inventoryTotalRowStyle
        ' The total row is at least 34 pixels high, or taller if the row template is taller.
        totalGridRow.Height = Math.Max(ItemHeadTblDataGridView.RowTemplate.Height, 34)
        totalGridRow.ReadOnly = True
    End Sub

    Private Sub InventoryTotals_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' The form owns both objects: it creates them in RefreshInventoryTotals and
        ' InitializeInventoryTotals.
        If inventoryDisplayTable IsNot Nothing Then inventoryDisplayTable.Dispose()
        If inventoryTotalFont IsNot Nothing Then inventoryTotalFont.Dispose()
    End Sub

    Private Sub CurrentPeriodFromPic_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CurrentPeriodFromPic.ValueChanged
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        UpdateOpeningDateFromCurrentPeriod()
    End Sub

    Private Function UpdateOpeningDateFromCurrentPeriod() As Boolean
        If CurrentPeriodFromPic Is Nothing OrElse OpeningDatePicker Is Nothing Then
            Return False
        End If

        ' The opening date is the day before the current period starts; a period starting on the
        ' 10th gives an opening date on the 9th.
        Dim targetDate As Date = CurrentPeriodFromPic.Value.Date.AddDays(-1)
        ' A DateTimePicker throws when Value is set outside MinDate and MaxDate, so an
        ' out-of-range date leaves the picker unchanged and returns False.
        If targetDate < OpeningDatePicker.MinDate OrElse targetDate > OpeningDatePicker.MaxDate Then
            Return False
        End If

        OpeningDatePicker.Value = targetDate
        Return True
    End Function

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the value in the focused control, and EndEdit pushes the pending row
        ' edit into the table before UpdateAll writes every changed table.
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub
    Private Sub InventoryValueReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        ' Each adapter gets its connection string from Form1.DTConText.Text just before its Fill.
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        VeryOldDatePicker.Value = New Date(1950, 1, 1)
        UpdateOpeningDateFromCurrentPeriod()
        UpdatePendingColumnVisibility()
        UpdateReportColumnVisibility()
        UpdateCategoryColumnVisibility()
        ' Totals are initialized before ItemHeadTbl and the lookups are filled, so the Reset
        ' events raised by those fills rebuild the filters and the report through the ListChanged
        ' handlers.
        InitializeInventoryTotals()
        InitializeInventoryPrinting()
        InitializeInventoryTracking()

        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl)
        ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ManufacturerTblTableAdapter.Fill(DordaFenDBDataSet.ManufacturerTbl)
        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CategoryHeadTableAdapter.Fill(DordaFenDBDataSet.CategoryHead)

    End Sub

    Private Function IsInventoryValueAdmin() As Boolean
        ' The main frame is taken from MdiParent, or else from the only open MdiMainFrm; none or
        ' several open frames mean not an admin.
        Dim mdiMain As MdiMainFrm = TryCast(MdiParent, MdiMainFrm)
        If mdiMain Is Nothing Then
            Dim openMainForms As List(Of MdiMainFrm) = Application.OpenForms.OfType(Of MdiMainFrm)().ToList()
            If openMainForms.Count <> 1 Then Return False
            mdiMain = openMainForms(0)
        End If
        If mdiMain.IsDisposed Then Return False
        Dim userRoleLabels() As Control = mdiMain.Controls.Find("UserRollLbl", True)
        ' The search is recursive and needs exactly one control named "UserRollLbl" whose text is
        ' exactly "Admin", compared case-sensitively.
        Return userRoleLabels.Length = 1 AndAlso String.Equals(userRoleLabels(0).Text, "Admin", StringComparison.Ordinal)
    End Function

    Private Function RequireInventoryValueAdmin(Optional resetCheckbox As Boolean = False) As Boolean
        If IsInventoryValueAdmin() Then Return True
        ' Unchecking the box raises CheckedChanged again with Checked False, and that nested call
        ' hides the buttons and locks the value columns.
        If resetCheckbox Then ShowRecalculationCheckBox.Checked = False
        MessageBox.Show(Me, "Admin only. Only an Admin can enable inventory value editing and recalculation.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return False
    End Function

    Private Sub ShowRecalculationCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles ShowRecalculationCheckBox.CheckedChanged
        ' A refused admin check returns here after the nested unchecked pass has already restored
        ' the hidden, read-only state.
        If ShowRecalculationCheckBox.Checked AndAlso Not RequireInventoryValueAdmin(True) Then Return
        RecalculateFocCostBtn.Visible = ShowRecalculationCheckBox.Checked
        RecalculateAllFocCostBtn.Visible = ShowRecalculationCheckBox.Checked
        FocAllStatusLabel.Visible = ShowRecalculationCheckBox.Checked
        ' Turning editing off cancels any edit still in progress in either grid, so uncommitted
        ' cell values are dropped rather than kept.
        If Not ShowRecalculationCheckBox.Checked Then
            TransactionsTBLDataGridView.CancelEdit()
            UnclearedTransactionsDataGridView.CancelEdit()
        End If
        For Each column As DataGridViewColumn In New DataGridViewTextBoxColumn() {InValue, OutValue, UnclearedInValue, UnclearedOutValue}
            column.ReadOnly = Not ShowRecalculationCheckBox.Checked
        Next
        RefreshInventoryTrackingValues()
    End Sub

    Private Sub SetInventoryReportLoading(ByVal loading As Boolean)
        ' While a cost recalculation runs, the controls stay locked even when a caller passes
        ' False.
        loading = loading OrElse inventoryCostRecalculating
        ShowRecalculationCheckBox.Enabled = Not loading
        LoadReportBtn.Enabled = Not loading
        PrintBtn.Enabled = Not loading AndAlso loadedInventoryPrintContext IsNot Nothing
        allbranchcheck.Enabled = Not loading
        BranchCmb.Enabled = Not loading
        VeryOldDatePicker.Enabled = Not loading
        OpeningDatePicker.Enabled = Not loading
        CurrentPeriodFromPic.Enabled = Not loading
        CurrentPeriodToPic.Enabled = Not loading
        TransactionsTBLDataGridView.Enabled = Not loading
        UnclearedTransactionsDataGridView.Enabled = Not loading
        RecalculateFocCostBtn.Enabled = Not loading AndAlso inventoryTrackingContext IsNot Nothing
        ' This button stays enabled even during loading while inventoryAllCostCancellation exists
        ' and has not been cancelled.
        RecalculateAllFocCostBtn.Enabled = Not loading OrElse (inventoryAllCostCancellation IsNot Nothing AndAlso Not inventoryAllCostCancellation.IsCancellationRequested)
        ItemHeadTblDataGridView.Enabled = Not loading
        UpdateInventoryPreviewExportState()
    End Sub

End Class
End Namespace
