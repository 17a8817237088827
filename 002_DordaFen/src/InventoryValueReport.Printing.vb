' Fills each item row with opening, current-period and total quantities and values, then builds,
' previews, exports and prints a report from the loaded figures. Printing starts in
' ShowInventoryPrintPreview. It refuses while a quantity load is running or when the on-screen
' filters differ from the snapshot taken by CaptureInventoryPrintContext. Otherwise it flattens
' the grid's visible rows with CreateInventoryPrintTable, builds text parameters, and loads a
' generated definition into ReportViewer1. The flags inventoryPreviewReady,
' inventoryPreviewRendering, inventoryPreviewExporting and inventoryCostRecalculating, plus
' quantityCancellation, are shared state read by UpdateInventoryPreviewExportState. The export,
' print and page-setup handlers re-run it before acting, so their enabled state is always freshly
' computed.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports TextBox = System.Windows.Forms.TextBox

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the derived columns of every live ItemHeadTbl row from the per-item totals keyed by
    ''' ItemID. A row with a null ItemID keeps the freshly created QuantityTotals instance.
    ''' </summary>
    Private Sub ApplyQuantities(quantities As Dictionary(Of Integer, QuantityTotals))
        Dim itemsTable As DataTable = DordaFenDBDataSet.ItemHeadTbl
        ' Grid notifications are switched off for the whole loop so the bound grid does not react
        ' to every cell write; the saved setting is put back in the Finally block.
        Dim raiseListEvents As Boolean = ItemHeadTblBindingSource.RaiseListChangedEvents
        ItemHeadTblBindingSource.RaiseListChangedEvents = False
        ' BeginLoadData suspends notifications, index maintenance and constraints while many
        ' columns are written; EndLoadData below turns them back on.
        itemsTable.BeginLoadData()
        Try
            For Each item As DataRow In itemsTable.Rows
                ' Reading fields of a deleted row throws, so such rows are skipped, as are
                ' detached ones.
                If item.RowState = DataRowState.Deleted OrElse item.RowState = DataRowState.Detached Then
                    Continue For
                End If

                Dim totals As QuantityTotals = New QuantityTotals()
                If Not item.IsNull("ItemID") Then
                    quantities.TryGetValue(CInt(item("ItemID")), totals)
                End If

                ' Remembered before editing, so a row that was Unchanged can be accepted again
                ' afterwards and the computed figures alone do not leave it Modified; Added or
                ' Modified rows keep their pending state.
                Dim acceptRowState As Boolean = item.RowState = DataRowState.Unchanged
                ' BeginEdit groups all writes; if any assignment fails, CancelEdit discards the
                ' partial values instead of leaving a row half updated.
                item.BeginEdit()
                Try
                    item("OpeningInQty") = totals.InQty
                    item("OpeningOutQty") = totals.OutQty
                    ' Net figures are always in minus out, e.g. InQty 10 and OutQty 3 give
                    ' OpeningQty 7; each value and pending column below follows the same rule.
                    item("OpeningQty") = totals.InQty - totals.OutQty
                    item("OpeningInValue") = totals.OpeningInValue
                    item("OpeningOutValue") = totals.OpeningOutValue
                    item("OpeningValue") = totals.OpeningInValue - totals.OpeningOutValue
                    item("OpeningPendingInQty") = totals.PendingInQty
                    item("OpeningPendingOutQty") = totals.PendingOutQty
                    item("OpeningPendingQty") = totals.PendingInQty - totals.PendingOutQty
                    item("OpeningPendingInValue") = totals.OpeningPendingInValue
                    item("OpeningPendingOutValue") = totals.OpeningPendingOutValue
                    item("OpeningPendingValue") = totals.OpeningPendingInValue - totals.OpeningPendingOutValue
                    item("CurrentPeriodInQty") = totals.CurrentPeriodInQty
                    item("CurrentPeriodOutQty") = totals.CurrentPeriodOutQty
                    item("CurrentPeriodQty") = totals.CurrentPeriodInQty - totals.CurrentPeriodOutQty
                    item("CurrentPeriodInValue") = totals.CurrentPeriodInValue
                    item("CurrentPeriodOutValue") = totals.CurrentPeriodOutValue
                    item("CurrentPeriodValue") = totals.CurrentPeriodInValue - totals.CurrentPeriodOutValue
                    item("CurrentPeriodPendingInQty") = totals.CurrentPeriodPendingInQty
                    item("CurrentPeriodPendingOutQty") = totals.CurrentPeriodPendingOutQty
                    item("CurrentPeriodPendingQty") = totals.CurrentPeriodPendingInQty - totals.CurrentPeriodPendingOutQty
                    item("CurrentPeriodPendingInValue") = totals.CurrentPeriodPendingInValue
                    item("CurrentPeriodPendingOutValue") = totals.CurrentPeriodPendingOutValue
                    item("CurrentPeriodPendingValue") = totals.CurrentPeriodPendingInValue - totals.CurrentPeriodPendingOutValue
                    ' Totals add opening and current period, e.g. in 10 + 5 = 15 and out 3 + 2 =
                    ' 5, giving TotalQty 10. The net is read back from the two columns just
                    ' written, so they must hold numbers CDec accepts.
                    item("TotalInQty") = totals.InQty + totals.CurrentPeriodInQty
                    item("TotalOutQty") = totals.OutQty + totals.CurrentPeriodOutQty
                    item("TotalQty") = CDec(item("TotalInQty")) - CDec(item("TotalOutQty"))
                    item("TotalInValue") = totals.OpeningInValue + totals.CurrentPeriodInValue
                    item("TotalOutValue") = totals.OpeningOutValue + totals.CurrentPeriodOutValue
                    item("TotalValue") = CDec(item("TotalInValue")) - CDec(item("TotalOutValue"))
                    ' Pending quantities and values are totalled apart from the settled ones and
                    ' never mixed into TotalQty or TotalValue.
                    item("TotalPendingInQty") = totals.PendingInQty + totals.CurrentPeriodPendingInQty
                    item("TotalPendingOutQty") = totals.PendingOutQty + totals.CurrentPeriodPendingOutQty
                    item("TotalPendingQty") = CDec(item("TotalPendingInQty")) - CDec(item("TotalPendingOutQty"))
                    item("TotalPendingInValue") = totals.OpeningPendingInValue + totals.CurrentPeriodPendingInValue
                    item("TotalPendingOutValue") = totals.OpeningPendingOutValue + totals.CurrentPeriodPendingOutValue
                    item("TotalPendingValue") = CDec(item("TotalPendingInValue")) - CDec(item("TotalPendingOutValue"))
                    item.EndEdit()
                Catch
                    item.CancelEdit()
                    ' Rethrowing stops the loop, but the outer Finally still ends the load and
                    ' restores grid notifications.
                    Throw
                End Try

                ' Accepting only after EndEdit commits the new values as the row's original ones,
                ' returning a previously unchanged row to Unchanged.
                If acceptRowState Then
                    item.AcceptChanges()
                End If
            Next
        Finally
            ' Nested so that grid notifications are restored even if EndLoadData throws while
            ' re-enabling constraints.
            Try
                itemsTable.EndLoadData()
            Finally
                ItemHeadTblBindingSource.RaiseListChangedEvents = raiseListEvents
                ' One ResetBindings replaces the per-row notifications that were suppressed. It is
                ' skipped when events were already off before the call, leaving the refresh to
                ' whoever turned them off.
                If raiseListEvents Then
                    ItemHeadTblBindingSource.ResetBindings(False)
                End If
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Signals any quantity load still tracked by quantityCancellation once the form has closed.
    ''' </summary>
    Private Sub InventoryValueReport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If quantityCancellation IsNot Nothing Then
            quantityCancellation.Cancel()
        End If
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' The tab headers are collapsed in InitializeInventoryPrinting, so pages are switched only
        ' by code like this.
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        ShowInventoryPrintPreview()
    End Sub

    Private Sub InitializeInventoryPrinting()
        ' Skipped in the designer so the layout changes and handler wiring run only at run time.
        If Me.DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return

        ' Flat buttons, fixed size and an item size of 0 by 1 shrink the tab strip so the page
        ' headers are effectively hidden.
        TabControl1.Appearance = TabAppearance.FlatButtons
        TabControl1.SizeMode = TabSizeMode.Fixed
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.Multiline = True
        Panel11.Visible = True
        ' Stays disabled until a print context has been loaded; ShowInventoryPrintPreview
        ' re-enables it based on loadedInventoryPrintContext.
        PrintBtn.Enabled = False
        TabPage2.Text = "Print Preview"

        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.ShowPrintButton = True
        ReportViewer1.ShowExportButton = True
        ReportViewer1.ShowToolBar = True
        ' The viewer's own context menu is turned off so PreviewExportMenu, installed next, is the
        ' only one shown.
        ReportViewer1.ShowContextMenu = False
        InstallInventoryPreviewMenu(ReportViewer1)
        UpdateInventoryPreviewExportState()
    End Sub

    ''' <summary>
    ''' Assigns the export menu to this control and, recursively, to every child it holds. Hooking
    ''' ControlAdded also covers children added later. RemoveHandler before AddHandler keeps
    ''' repeated calls, such as the one after each ReportViewer1.Reset, from subscribing twice.
    ''' </summary>
    Private Sub InstallInventoryPreviewMenu(control As Control)
        control.ContextMenuStrip = PreviewExportMenu
        RemoveHandler control.ControlAdded, AddressOf InventoryPreview_ControlAdded
        AddHandler control.ControlAdded, AddressOf InventoryPreview_ControlAdded

        For Each child As Control In control.Controls
            InstallInventoryPreviewMenu(child)
        Next
    End Sub

    Private Sub InventoryPreview_ControlAdded(sender As Object, e As ControlEventArgs)
        InstallInventoryPreviewMenu(e.Control)
    End Sub

    Private Sub UpdateInventoryPreviewExportState()
        ' Export needs a successfully rendered preview and no render, export, cost recalculation
        ' or quantity load in progress.
        Dim canExport As Boolean = inventoryPreviewReady AndAlso
            Not inventoryPreviewRendering AndAlso
            Not inventoryPreviewExporting AndAlso
            Not inventoryCostRecalculating AndAlso
            quantityCancellation Is Nothing

        PreviewExportTopBtn.Enabled = canExport
        PreviewExportBottomBtn.Enabled = canExport
        ' The print and page-setup menu items follow the same rule as the export formats.
        For Each item As ToolStripMenuItem In {PreviewExportPdf, PreviewExportExcel, PreviewExportWord, PreviewMenuPrint, PreviewMenuPageSetup}
            item.Enabled = canExport
        Next

        ' The status text gives exporting priority over rendering, then ready, then the idle hint;
        ' a running cost recalculation or quantity load shows the idle or ready text while the
        ' buttons stay disabled.
        PreviewExportStatus.Text = If(inventoryPreviewExporting, "Exporting preview...",
            If(inventoryPreviewRendering, "Preparing preview...",
            If(inventoryPreviewReady, "Export the complete preview as PDF, Excel or Word.", "Open a print preview to export.")))
    End Sub

    Private Sub InventoryPreview_RenderingBegin(sender As Object, e As CancelEventArgs) Handles ReportViewer1.RenderingBegin
        inventoryPreviewRendering = True
        ' The preview is marked not ready while it renders, so nothing can be exported from a
        ' half-built report.
        inventoryPreviewReady = False
        UpdateInventoryPreviewExportState()
    End Sub

    Private Sub InventoryPreview_RenderingComplete(sender As Object, e As RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        inventoryPreviewRendering = False
        ' The preview counts as ready only when rendering raised no exception and a printed table
        ' has been handed to the viewer.
        inventoryPreviewReady = e.Exception Is Nothing AndAlso inventoryPrintedTable IsNot Nothing
        UpdateInventoryPreviewExportState()
    End Sub

    Private Sub PreviewExportBtn_Click(sender As Object, e As EventArgs) Handles PreviewExportTopBtn.Click, PreviewExportBottomBtn.Click
        ' The state is recomputed first because the flags may have changed since the button was
        ' last updated.
        UpdateInventoryPreviewExportState()
        Dim button As Button = DirectCast(sender, Button)
        If Not button.Enabled Then Return

        ' The bottom button opens the menu upward, anchored at its right edge; the top one opens
        ' it just below itself.
        If button Is PreviewExportBottomBtn Then
            PreviewExportMenu.Show(button, New Point(button.Width, 0), ToolStripDropDownDirection.AboveLeft)
        Else
            PreviewExportMenu.Show(button, New Point(0, button.Height))
        End If
    End Sub

    Private Sub PreviewExportMenu_Opening(sender As Object, e As CancelEventArgs) Handles PreviewExportMenu.Opening
        UpdateInventoryPreviewExportState()
    End Sub

    Private Sub PreviewExportFormat_Click(sender As Object, e As EventArgs) Handles PreviewExportPdf.Click, PreviewExportExcel.Click, PreviewExportWord.Click
        ' The menu item's Tag must hold a rendering extension name; ExportInventoryPreview matches
        ' it case-insensitively and passes no device info.
        ExportInventoryPreview(CStr(DirectCast(sender, ToolStripMenuItem).Tag), Nothing)
    End Sub

    Private Sub InventoryPreview_ReportExport(sender As Object, e As ReportExportEventArgs) Handles ReportViewer1.ReportExport
        ' The viewer's built-in export is cancelled and redirected here, so toolbar exports also
        ' get the same gating, PDF settings and save dialog.
        e.Cancel = True
        ExportInventoryPreview(e.Extension.Name, e.DeviceInfo)
    End Sub

    ''' <summary>
    ''' Only PDF device info is changed; other formats get the caller's string unchanged. Every
    ''' EmbedFonts element is removed, whatever its case, and one EmbedFonts set to None is
    ''' appended, e.g.
    ''' &lt;DeviceInfo&gt;&lt;EmbedFonts&gt;Full&lt;/EmbedFonts&gt;&lt;/DeviceInfo&gt; becomes
    ''' &lt;DeviceInfo&gt;&lt;EmbedFonts&gt;None&lt;/EmbedFonts&gt;&lt;/DeviceInfo&gt;.
    ''' </summary>
    Private Shared Function InventoryPreviewExportDeviceInfo(format As String, deviceInfo As String) As String
        If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then Return deviceInfo

        ' Empty or whitespace input starts from a bare DeviceInfo root; malformed XML throws, and
        ' ExportInventoryPreview reports that error.
        Dim parsed As XElement = If(String.IsNullOrWhiteSpace(deviceInfo), New XElement("DeviceInfo"), XElement.Parse(deviceInfo))
        ' ToList takes a copy first, so removing elements does not change the sequence being
        ' enumerated.
        For Each setting In parsed.Elements().Where(Function(e) String.Equals(e.Name.LocalName, "EmbedFonts", StringComparison.OrdinalIgnoreCase)).ToList()
            setting.Remove()
        Next
        parsed.Add(New XElement("EmbedFonts", "None"))
        Return parsed.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Sub ExportInventoryPreview(format As String, deviceInfo As String)
        ' Returns quietly if the form is closing or has no window, since the dialogs below need a
        ' live owner.
        If IsDisposed OrElse Disposing OrElse Not IsHandleCreated Then Return
        UpdateInventoryPreviewExportState()
        ' The top button's Enabled was just set from the shared flags, so it serves as the single
        ' gate for all export paths.
        If Not PreviewExportTopBtn.Enabled Then Return

        Dim oldCursor As Boolean = UseWaitCursor
        Try
            ' The requested format must exist among the viewer's rendering extensions; a missing
            ' one becomes an error shown by the Catch block.
            Dim extension As RenderingExtension = ReportViewer1.LocalReport.ListRenderingExtensions().
                FirstOrDefault(Function(candidate) String.Equals(candidate.Name, format, StringComparison.OrdinalIgnoreCase))
            If extension Is Nothing Then
                Throw New InvalidOperationException("This export format is not available in the installed report viewer.")
            End If

            ' The exporting flag disables every export and print control before the blocking
            ' Render call. Refreshing the panel repaints it before the UI thread is tied up.
            inventoryPreviewExporting = True
            UpdateInventoryPreviewExportState()
            UseWaitCursor = True
            PreviewExportBottomPanel.Refresh()

            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim fileExtension As String = Nothing
            Dim streamIds() As String = Nothing
            Dim warnings As Warning() = Nothing
            ' Render produces the whole report in memory on the UI thread and returns the file
            ' extension that the save dialog then uses.
            Dim bytes() As Byte = ReportViewer1.LocalReport.Render(extension.Name,
                InventoryPreviewExportDeviceInfo(extension.Name, deviceInfo), mimeType, encoding, fileExtension, streamIds, warnings)

            ' The normal cursor is restored before the modal dialog appears; the Finally block
            ' restores it again on every exit path.
            UseWaitCursor = oldCursor
            Using dialog As New SaveFileDialog()
                dialog.Title = "Export Inventory Value Report"
                dialog.Filter = extension.LocalizedName & " (*." & fileExtension & ")|*." & fileExtension
                dialog.DefaultExt = fileExtension
                dialog.FileName = ReportViewer1.LocalReport.DisplayName & "." & fileExtension
                dialog.AddExtension = True
                dialog.OverwritePrompt = True
                dialog.CheckPathExists = True
                dialog.RestoreDirectory = True

                ' Cancelling the dialog writes nothing; the Finally block still clears the
                ' exporting flag.
                If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
                File.WriteAllBytes(dialog.FileName, bytes)
            End Using
        Catch ex As Exception
            ' Failures from format lookup, device info parsing, rendering or file writing all end
            ' here as one message.
            MessageBox.Show(Me, "Unable to export the preview." & Environment.NewLine & ex.Message,
                "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            UseWaitCursor = oldCursor
            inventoryPreviewExporting = False
            UpdateInventoryPreviewExportState()
        End Try
    End Sub

    Private Sub PreviewMenuPrint_Click(sender As Object, e As EventArgs) Handles PreviewMenuPrint.Click
        UpdateInventoryPreviewExportState()
        ' Printing, like page setup below, is allowed only in the same state that allows export.
        If PreviewMenuPrint.Enabled Then ReportViewer1.PrintDialog()
    End Sub

    Private Sub PreviewMenuPageSetup_Click(sender As Object, e As EventArgs) Handles PreviewMenuPageSetup.Click
        UpdateInventoryPreviewExportState()
        If PreviewMenuPageSetup.Enabled Then ReportViewer1.PageSetupDialog()
    End Sub

    ''' <summary>
    ''' Adds a read-only Cost / Unit column right after TotalValue; it returns early if a column
    ''' with that name already exists, so repeated calls are harmless. The column binds to
    ''' InventoryCostPerUnitColumn, so the grid's data source must expose a column of that name.
    ''' </summary>
    Private Sub EnsureInventoryCostColumn()
        If ItemHeadTblDataGridView.Columns.Contains(InventoryCostPerUnitColumn) Then Return
        CostPerUnit = New DataGridViewTextBoxColumn() With {
            .Name = InventoryCostPerUnitColumn,
            .DataPropertyName = InventoryCostPerUnitColumn,
            .HeaderText = "Cost / Unit",
            .Width = 90,
            .MinimumWidth = 90,
            .ReadOnly = True,
            .SortMode = DataGridViewColumnSortMode.Programmatic,
            .DividerWidth = 2,
            .DefaultCellStyle = New DataGridViewCellStyle(TotalValue.DefaultCellStyle),
            .ToolTipText = "Total Value / Total Qty. Pending figures are excluded. A dash means zero quantity or missing data."
        }
        CostPerUnit.DefaultCellStyle.NullValue = "—"c.ToString()
        CostPerUnit.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        CostPerUnit.HeaderCell.Style.WrapMode = DataGridViewTriState.True
        ' The thick divider moves from TotalValue to the new column, so it still marks the end of
        ' the value block.
        TotalValue.DividerWidth = 0
        ItemHeadTblDataGridView.Columns.Insert(TotalValue.Index + 1, CostPerUnit)
    End Sub

    ''' <summary>
    ''' Snapshots the filters and company details used for a load, so the preview describes what was
    ''' loaded and not what is on screen now.
    ''' </summary>
    Private Sub CaptureInventoryPrintContext(allBranches As Boolean, branch As String, openingStart As Date, openingEnd As Date, periodStart As Date, periodEnd As Date)
        Dim logoBytes() As Byte = Nothing
        If ComLogoPictureBox.Image IsNot Nothing Then
            ' The logo is copied into a new bitmap and stored as PNG bytes, so the context keeps
            ' no reference to the picture box's image.
            Using logo As New Bitmap(ComLogoPictureBox.Image)
                Using stream As New MemoryStream()
                    logo.Save(stream, Imaging.ImageFormat.Png)
                    logoBytes = stream.ToArray()
                End Using
            End Using
        End If

        ' Dates keep only their date part, so InventoryPrintContextIsCurrent compares whole days
        ' and ignores the time of day.
        loadedInventoryPrintContext = New InventoryPrintContext() With {
            .AllBranches = allBranches,
            .Branch = branch,
            .OpeningStart = openingStart.Date,
            .OpeningEnd = openingEnd.Date,
            .PeriodStart = periodStart.Date,
            .PeriodEnd = periodEnd.Date,
            .CompanyName = ComNameTextBox.Text.Trim(),
            .CompanyTax = ComTaxNoTextBox.Text.Trim(),
            .CompanyAddress = ComAddressTextBox.Text.Trim(),
            .Logo = logoBytes
        }
    End Sub

    Private Function InventoryPrintContextIsCurrent() As Boolean
        If loadedInventoryPrintContext Is Nothing Then Return False
        ' Current only when branch mode and all four dates match the pickers. The branch name is
        ' compared only for a single-branch load, so changing the branch combo after an
        ' all-branches load does not make it stale.
        Return loadedInventoryPrintContext.AllBranches = allbranchcheck.Checked AndAlso
            (loadedInventoryPrintContext.AllBranches OrElse loadedInventoryPrintContext.Branch = BranchCmb.Text) AndAlso
            loadedInventoryPrintContext.OpeningStart = VeryOldDatePicker.Value.Date AndAlso
            loadedInventoryPrintContext.OpeningEnd = OpeningDatePicker.Value.Date AndAlso
            loadedInventoryPrintContext.PeriodStart = CurrentPeriodFromPic.Value.Date AndAlso
            loadedInventoryPrintContext.PeriodEnd = CurrentPeriodToPic.Value.Date
    End Function

    Private Sub ShowInventoryPrintPreview()
        ' A preview is refused while quantities are still loading, because the grid may be only
        ' partly filled.
        If quantityCancellation IsNot Nothing Then
            MessageBox.Show(Me, "Please wait for the report to finish loading.", "Inventory Value Report",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If Not InventoryPrintContextIsCurrent() Then
            MessageBox.Show(Me, "Please load the report for the selected branch and dates before printing.",
                "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' printedTable is owned locally until it is handed to inventoryPrintedTable; the Finally
        ' block disposes it only if that handover never happened.
        Dim printedTable As DataTable = Nothing
        inventoryPreviewReady = False
        UpdateInventoryPreviewExportState()
        PrintBtn.Enabled = False
        UseWaitCursor = True
        Try
            printedTable = CreateInventoryPrintTable()
            Dim parameters As Dictionary(Of String, String) = CreateInventoryPrintParameters()
            Dim definition As String = InventoryPrintDefinition.Build(printedTable, parameters, loadedInventoryPrintContext.Logo)

            ' Reset drops the previous definition and data sources and restores default viewer
            ' settings, so the settings and menu hooks are applied again before loading.
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.ShowExportButton = True
            ReportViewer1.ShowToolBar = True
            ReportViewer1.ShowContextMenu = False
            InstallInventoryPreviewMenu(ReportViewer1)
            TabControl1.SelectedTab = TabPage2
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            Using reader As New StringReader(definition)
                ReportViewer1.LocalReport.LoadReportDefinition(reader)
            End Using
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("InventoryPrint", printedTable))
            ' The parameter names must match those declared in the definition built from the same
            ' dictionary.
            ReportViewer1.LocalReport.SetParameters(parameters.Select(Function(p) New ReportParameter(p.Key, p.Value)))
            ' DisplayName becomes the default export file name, ending with the period end date
            ' written as yyyyMMdd in invariant digits.
            ReportViewer1.LocalReport.DisplayName = "Inventory_Value_Report_" & loadedInventoryPrintContext.PeriodEnd.ToString("yyyyMMdd", CultureInfo.InvariantCulture)

            ' The previous table is disposed only after the viewer has been given the new one, and
            ' printedTable is cleared so the Finally block does not dispose the table now in use.
            Dim oldTable As DataTable = inventoryPrintedTable
            inventoryPrintedTable = printedTable
            printedTable = Nothing
            If oldTable IsNot Nothing Then oldTable.Dispose()
            ' RefreshReport starts rendering, which raises RenderingBegin and RenderingComplete
            ' and so drives the ready and rendering flags.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' On failure the viewer is cleared and both flags reset so export stays disabled; an
            ' earlier inventoryPrintedTable is kept if the failure came before the handover.
            ReportViewer1.Reset()
            inventoryPreviewReady = False
            inventoryPreviewRendering = False
            UpdateInventoryPreviewExportState()
            MessageBox.Show(Me, "Unable to prepare the print preview." & Environment.NewLine & ex.Message,
                "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If printedTable IsNot Nothing Then printedTable.Dispose()
            UseWaitCursor = False
            ' Printing is available again whenever any context has been loaded, even after a
            ' failed attempt.
            PrintBtn.Enabled = loadedInventoryPrintContext IsNot Nothing
        End Try
    End Sub

    Private Function CreateInventoryPrintParameters() As Dictionary(Of String, String)
        Dim context As InventoryPrintContext = loadedInventoryPrintContext
        ' Counts only non-total rows in the grid's current view, so active filters and sorting are
        ' reflected in the printed item count.
        Dim itemCount As Integer = inventoryDisplayTable.DefaultView.Cast(Of DataRowView)().Count(Function(r) Not CBool(r(InventoryTotalRowColumn)))
        Dim parameters As New Dictionary(Of String, String)
        ' An empty company name gets a placeholder, while an empty tax number leaves its line
        ' blank instead of printing "Tax No:" alone.
        parameters.Add("CompanyName", If(String.IsNullOrWhiteSpace(context.CompanyName), "Company details not configured", context.CompanyName))
        parameters.Add("CompanyAddress", context.CompanyAddress)
        parameters.Add("CompanyTax", If(String.IsNullOrWhiteSpace(context.CompanyTax), String.Empty, "Tax No: " & context.CompanyTax))
        parameters.Add("ReportTitle", "INVENTORY VALUE REPORT")
        ' These dates use the current culture's month names, unlike the invariant yyyyMMdd format
        ' used for the display name.
        parameters.Add("Scope", "Branch: " & If(context.AllBranches, "All branches", context.Branch) & "   |   Period: " & context.PeriodStart.ToString("dd MMM yyyy") & " to " & context.PeriodEnd.ToString("dd MMM yyyy") & "   |   Opening through: " & context.OpeningEnd.ToString("dd MMM yyyy"))
        parameters.Add("Selections", "View: " & If(ShowTotalOnlyRadio.Checked, "Total balances", "Opening, current period and totals") & "   |   Pending: " & If(PendingCheckBox.Checked, "Included separately", "Hidden") & "   |   Categories: " & If(ShowCategoryColumns.Checked, "Shown", "Hidden") & "   |   Stock class (by total value): " & StockClassCmb.Text & "   |   Category: " & InventoryAttributeFilterCaption(CatergoryNm) & "   |   Manufacturer: " & InventoryAttributeFilterCaption(Manufacturer) & "   |   Items: " & itemCount.ToString("N0"))
        parameters.Add("Generated", "Generated: " & Date.Now.ToString("dd MMM yyyy HH:mm"))
        parameters.Add("Note", "Unit cost = total value / total quantity; shown for total balances only. Pending figures are separate. '-' means unavailable or zero quantity.")
        Return parameters
    End Function

    Private Function CreateInventoryPrintTable() As DataTable
        ' Flattens the grid's current view into one print row per item and period. Locale is
        ' copied from the display table so formatting and comparisons match.
        Dim printedTable As New DataTable("InventoryPrint") With {.Locale = inventoryDisplayTable.Locale}
        For Each columnName In New String() {"GroupNumber", "RowOrder"}
            printedTable.Columns.Add(columnName, GetType(Integer))
        Next
        For Each columnName In New String() {"Identity", "Period"}
            printedTable.Columns.Add(columnName, GetType(String))
        Next
        For Each columnName In New String() {"QtyIn", "QtyOut", "QtyNet", "ValueIn", "ValueOut", "ValueNet", "UnitCost"}
            printedTable.Columns.Add(columnName, GetType(Decimal))
        Next
        For Each columnName In New String() {"IsGrandTotal", "IsPending", "IsBalance", "IsCostRow"}
            printedTable.Columns.Add(columnName, GetType(Boolean))
        Next

        Dim itemNumber As Integer = 0
        ' Rows come from DefaultView, so the printout follows the grid's filter and sort order;
        ' the grand total row also advances itemNumber but prints as GRAND TOTAL.
        For Each sourceRow As DataRowView In inventoryDisplayTable.DefaultView
            itemNumber = itemNumber + 1
            Dim isGrandTotal As Boolean = CBool(sourceRow(InventoryTotalRowColumn))
            Dim itemDescription As String = If(isGrandTotal,
                "GRAND TOTAL",
                itemNumber.ToString(CultureInfo.InvariantCulture) & ". " & Convert.ToString(sourceRow("ItemName")) &
                    Environment.NewLine & "Code: " & Convert.ToString(sourceRow("ItemCode")) &
                    "   |   Barcode: " & Convert.ToString(sourceRow("ItemBarcode")))
            ' Mode, unit, category and manufacturer lines are added for item rows only, and only
            ' when the category columns are shown.
            If Not isGrandTotal AndAlso ShowCategoryColumns.Checked Then
                itemDescription &= Environment.NewLine & "Mode: " & Convert.ToString(sourceRow("ItemMode")) & "   |   Unit: " & Convert.ToString(sourceRow("ItemUnit")) &
                    Environment.NewLine & "Category: " & Convert.ToString(sourceRow("ItemCategory")) & "   |   Manufacturer: " & Convert.ToString(sourceRow("ItemManufacturer"))
            End If

            ' orderNumber starts at zero for each item and is passed with every row added for it.
            Dim orderNumber As Integer = 0
            ' The period names match the column prefixes written by ApplyQuantities. A total-only
            ' view prints one row per item; the full view prints three, doubled to two or six when
            ' pending is checked.
            Dim periods As String() = If(ShowTotalOnlyRadio.Checked,
                New String() {"Total"},
                New String() {"Opening", "CurrentPeriod", "Total"})
            For Each periodName In periods
                ' CurrentPeriod is shown to readers as Current, and pending rows append " pending"
                ' to that label.
                Dim displayPeriod As String = If(periodName = "CurrentPeriod", "Current", periodName)
                AddInventoryPrintRow(printedTable, sourceRow, itemNumber, orderNumber, itemDescription, periodName, displayPeriod, False, isGrandTotal)
                If PendingCheckBox.Checked Then
                    AddInventoryPrintRow(printedTable, sourceRow, itemNumber, orderNumber, itemDescription, periodName & "Pending", displayPeriod & " pending", True, isGrandTotal)
                End If
            Next
        Next

        Return printedTable
    End Function
End Class
End Namespace
