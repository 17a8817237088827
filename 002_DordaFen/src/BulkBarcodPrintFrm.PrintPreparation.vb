' Prepares and sends bulk barcode and batch-code labels from the voucher grid. A run starts by
' committing grid edits, capturing the printer, paper size, template text, connection and branch
' into a BulkPrintSettings, and snapshotting each printable row into a BulkPrintEntry with its
' validated copy count. BuildPrintRowData turns one row plus its master tables into a
' self-contained DataSet with a generated Code 128 image, and PrintRowReport renders a LocalReport
' to EMF pages and spools them. While a run is active, SetPrintBusy locks the input controls, and
' printOperationBusy makes grid navigation and form closing back off.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Threading
Imports Microsoft.Reporting.WinForms
Imports ZXing

Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BatchHeadTableAdapter As DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter
    Friend WithEvents PrinerCombo As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents PageSizeTemplateComboBox As ComboBox
    Friend WithEvents PrintWidthTextBox As TextBox
    Friend WithEvents PrintHeightTextBox As TextBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents BarcodeRptView As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents UnitConvertionHeadTableAdapter As DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter
    Friend WithEvents ItemBarcodeTextBox As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ConvItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents BatchCodeRptView As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BatchCodeTextBox As TextBox
    Friend WithEvents MQtyTextBox As TextBox
    Friend WithEvents PrintBtn As Button

    ''' <summary>
    ''' Set by SetPrintBusy; while True, CellEnter skips its master-table reloads and FormClosing
    ''' refuses to close.
    ''' </summary>
    Private printOperationBusy As Boolean
    Private bulkPrintRunning As Boolean
    Private printCancellation As CancellationTokenSource
    ''' <summary>
    ''' Data behind the preview viewers; FormClosing resets both viewers before disposing it.
    ''' </summary>
    Private previewRowData As DataSet
    ''' <summary>
    ''' When not Nothing, SetPrintBusy relabels PrintBtn as "Review interrupted print" when the busy
    ''' state is released.
    ''' </summary>
    Private pendingPrintRun As BulkPrintRun
    Private statusMessage As String

    ''' <summary>
    ''' Progress of one bulk run: NextIndex is the position in Entries of the next row to submit,
    ''' and Submitted counts rows handed to the printer.
    ''' </summary>
    Private Class BulkPrintRun
        Public Entries As List(Of BulkPrintEntry)
        Public Settings As BulkPrintSettings
        Public Voucher As String
        Public VoucherNumber As String
        Public NextIndex As Integer
        Public Submitted As Integer
        Public ReadOnly UncertainJobs As New List(Of String)()
        Public LastUncertainJob As String

        ''' <summary>
        ''' Called when a job's outcome is unknown. It records the current entry's description with
        ''' the job name and steps NextIndex past it, so a resumed run does not submit that row
        ''' again.
        ''' </summary>
        Public Sub MarkSubmissionUncertain(jobName As String)
            LastUncertainJob = jobName
            UncertainJobs.Add(BulkBarcodPrintFrm.DescribePreflightRow(Entries(NextIndex)) & " (" & jobName & ")")
            NextIndex += 1
        End Sub

        ''' <summary>
        ''' Builds the end-of-run text, for example "3 of 5 item(s) submitted to &lt;printer&gt;.",
        ''' and adds a line naming every uncertain row when there are any.
        ''' </summary>
        Public Function Summary() As String
            Dim message = Submitted.ToString() & " of " & Entries.Count.ToString() & " item(s) submitted to " & Settings.Printer & "."
            If UncertainJobs.Count > 0 Then
                message &= Environment.NewLine & "Check the printed copies for " & String.Join(", ", UncertainJobs) & ". These rows are excluded from Resume."
            End If
            Return message
        End Function
    End Class

    ''' <summary>
    ''' Width and Height are in hundredths of an inch, the unit used by both PaperSize and the print
    ''' page drawing in PrintRowReport. Definition holds the template's RDLC text, read once at
    ''' capture.
    ''' </summary>
    Private Class BulkPrintSettings
        Public IsBatch As Boolean
        Public Definition As String
        Public Printer As String
        Public Width As Integer
        Public Height As Integer
        Public Connection As String
        Public Branch As String
    End Class

    ''' <summary>
    ''' GridRowNumber is 1-based for messages. RowData is a detached copy of the bound row, so later
    ''' grid edits do not change what gets printed.
    ''' </summary>
    Private Class BulkPrintEntry
        Public GridRow As DataGridViewRow
        Public GridRowNumber As Integer
        Public RowData As DataRow
        Public Copies As Integer
        Public PreparedData As DataSet
    End Class


    ''' <summary>
    ''' Reloads the batch, item and unit-conversion master tables for the row the cursor enters,
    ''' each time using the main form's current connection string. The batch code comes from cell 7,
    ''' and cell 0 is used for both the item and the conversion lookups. Empty, null and new rows
    ''' leave the tables untouched.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellEnter

        ' Refilling the shared dataset tables during a print would change data that a running job
        ' is reading, so navigation is ignored while busy.
        If printOperationBusy Then
            Return
        End If

        Dim batchCodeRow = TransactionsTBLDataGridView.CurrentRow
        If batchCodeRow IsNot Nothing AndAlso Not batchCodeRow.IsNewRow AndAlso batchCodeRow.Cells.Count > 7 Then
            Dim batchCodeCellValue As Object = batchCodeRow.Cells(7).Value
            If batchCodeCellValue IsNot Nothing AndAlso Not Convert.IsDBNull(batchCodeCellValue) Then
                Dim BCode As String = Convert.ToString(batchCodeCellValue).Trim()
                If Not String.IsNullOrWhiteSpace(BCode) Then
                    BatchHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    Me.BatchHeadTableAdapter.FillByBatchCode(Me.DordaFenDBDataSet.BatchHead, BCode)
                End If
            End If
        End If


        Dim itemCodeRow = TransactionsTBLDataGridView.CurrentRow
        If itemCodeRow IsNot Nothing AndAlso Not itemCodeRow.IsNewRow AndAlso itemCodeRow.Cells.Count > 0 Then
            Dim itemCodeCellValue As Object = itemCodeRow.Cells(0).Value
            If itemCodeCellValue IsNot Nothing AndAlso Not Convert.IsDBNull(itemCodeCellValue) Then
                Dim ICode As String = Convert.ToString(itemCodeCellValue).Trim()
                If Not String.IsNullOrWhiteSpace(ICode) Then
                    ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    Me.ItemHeadTblTableAdapter.FillByItemCode(Me.DordaFenDBDataSet.ItemHeadTbl, ICode)
                End If
            End If
        End If


        Dim convCodeRow = TransactionsTBLDataGridView.CurrentRow
        If convCodeRow IsNot Nothing AndAlso Not convCodeRow.IsNewRow AndAlso convCodeRow.Cells.Count > 0 Then
            Dim convCellValue As Object = convCodeRow.Cells(0).Value
            If convCellValue IsNot Nothing AndAlso Not Convert.IsDBNull(convCellValue) Then
                Dim convCode As String = Convert.ToString(convCellValue).Trim()
                If Not String.IsNullOrWhiteSpace(convCode) Then
                    UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(DordaFenDBDataSet.UnitConvertionHead, convCode)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the PictureBox image as PNG bytes, so that the table always holds exactly one barcode
    ''' picture.
    ''' </summary>
    Private Sub SaveBarcodeImage()

        If PictureBox1.Image Is Nothing Then
            MessageBox.Show("Please load a barcode image first.")
            Return
        End If

        Dim bytes As Byte()

        Using ms As New MemoryStream()
            PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            bytes = ms.ToArray()
        End Using

        Dim connstr As String =
            MdiMainFrm.DTConText.Text & ";Persist Security Info=True"

        Using conn As New SqlConnection(connstr)
            conn.Open()

            Using tx As SqlTransaction = conn.BeginTransaction()

                Try
                    ' The delete and insert run in one transaction under an exclusive table lock,
                    ' so other sessions wait instead of seeing the table empty between the two
                    ' statements.
                    Dim sql As String =
                    "DELETE FROM [BarcodeImageTbl] WITH (TABLOCKX); " &
                    "INSERT INTO [BarcodeImageTbl] ([BarcodePIC]) " &
                    "VALUES (@BarcodePIC);"

                    Using cmd As New SqlCommand(sql, conn, tx)
                        ' A size of -1 maps to varbinary(max), so images of any size fit.
                        cmd.Parameters.Add("@BarcodePIC", SqlDbType.VarBinary, -1).Value = bytes
                        cmd.ExecuteNonQuery()
                    End Using

                    tx.Commit()

                Catch
                    ' Any failure undoes the delete as well, leaving the previous image in place
                    ' before the error is rethrown.
                    tx.Rollback()
                    Throw
                End Try

            End Using

        End Using

    End Sub

    ''' <summary>
    ''' Draws a Code 128 image at ZXing's default size from the barcode or batch-code box, depending
    ''' on the selected mode. If the text is empty, the previous image stays. The save runs in every
    ''' case, and it warns if no image has ever been loaded.
    ''' </summary>
    Private Sub GeneateBarcode()

        If Me.BarcodePrintRDO.Checked = True Then

            If Me.ItemBarcodeTextBox.Text <> "" Then
                Dim writer = New BarcodeWriter()
                writer.Format = BarcodeFormat.CODE_128
                writer.Options.PureBarcode = True
                Me.PictureBox1.Image = writer.Write(Me.ItemBarcodeTextBox.Text)
            End If

        End If

        If Me.BatchCodePrintRDO.Checked = True Then

            If Me.BatchCodeTextBox.Text <> "" Then
                Dim writer = New BarcodeWriter()
                writer.Format = BarcodeFormat.CODE_128
                writer.Options.PureBarcode = True
                Me.PictureBox1.Image = writer.Write(Me.BatchCodeTextBox.Text)
            End If

        End If

        SaveBarcodeImage()

    End Sub

    Private Sub FillByConvItemCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByConvItemCodeToolStripButton.Click
        Try
            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, Me.ConvItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the paper size in inches for the fixed templates and locks the boxes. For example,
    ''' "Barcode 1.5 x 1" gives 1.5 by 1, which later becomes 150 by 100. "Custom" unlocks the boxes
    ''' and keeps their current values, and any other text changes nothing.
    ''' </summary>
    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        If PageSizeTemplateComboBox.Text = "A4" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If
        If PageSizeTemplateComboBox.Text = "Letter" Then
            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If
        If PageSizeTemplateComboBox.Text = "A5" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If
        If PageSizeTemplateComboBox.Text = "Barcode 1.5 x 1" Then
            PrintWidthTextBox.Text = "1.5"
            PrintHeightTextBox.Text = "1"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If
        If PageSizeTemplateComboBox.Text = "Custom" Then
            PrintWidthTextBox.Enabled = True
            PrintHeightTextBox.Enabled = True
        End If
    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Keeps statusMessage and the visible label in step, and raises the label above overlapping
    ''' controls.
    ''' </summary>
    Private Sub SetBulkPrintStatus(message As String)
        statusMessage = message
        bulkPrintStatus.Text = message
        bulkPrintStatus.Visible = True
        bulkPrintStatus.BringToFront()
    End Sub

    ''' <summary>
    ''' Before printing starts, a modal box is shown. Once jobs may already be spooled, the message
    ''' goes to the status label instead, so the run is not held up by a dialog.
    ''' </summary>
    Private Sub ShowBulkPrintOutcome(message As String, printingStarted As Boolean, icon As MessageBoxIcon)
        If Not printingStarted Then
            MessageBox.Show(Me, message, "Bulk printing", MessageBoxButtons.OK, icon)
            Return
        End If

        SetBulkPrintStatus(message)
    End Sub

    ''' <summary>
    ''' Accepts whole numbers from 0 to Short.MaxValue, parsed with the current culture. For
    ''' example, "5.00" returns 5 and "0" returns 0, while "2.5", "-1", "40000", empty or DBNull
    ''' throw.
    ''' </summary>
    Friend Shared Function ValidatePrintCopies(value As Object) As Integer
        Dim quantity As Decimal
        If value IsNot Nothing AndAlso Not Convert.IsDBNull(value) AndAlso
           Decimal.TryParse(Convert.ToString(value), quantity) AndAlso
           quantity >= 0D AndAlso quantity <= Short.MaxValue AndAlso
           Decimal.Truncate(quantity) = quantity Then
            Return CInt(quantity)
        End If
        Throw New InvalidOperationException("Print quantity must be a whole number from 0 to 32,767. For example, 5.00 prints five copies; 0 skips the row.")
    End Function

    ''' <summary>
    ''' Captures everything a run needs before it starts, so later changes to the form do not affect
    ''' jobs that are already planned. Each validation failure throws with a message for the user.
    ''' </summary>
    Private Function CapturePrintSettings() As BulkPrintSettings
        If Not BarcodePrintRDO.Checked AndAlso Not BatchCodePrintRDO.Checked Then
            Throw New InvalidOperationException("Select Barcode Print or Batch Code Print.")
        End If
        If String.IsNullOrWhiteSpace(ComboBox2.Text) Then
            Throw New InvalidOperationException("Select a template first.")
        End If

        Dim settings As New BulkPrintSettings With {
            .IsBatch = BatchCodePrintRDO.Checked,
            .Printer = PrinerCombo.Text,
            .Connection = MdiMainFrm.DTConText.Text,
            .Branch = MdiMainFrm.branchlbl.Text
        }

        Dim widthInches, heightInches As Decimal
        If Not Decimal.TryParse(PrintWidthTextBox.Text, widthInches) OrElse
           Not Decimal.TryParse(PrintHeightTextBox.Text, heightInches) OrElse
           widthInches < 0.1D OrElse heightInches < 0.1D OrElse
           widthInches > 100D OrElse heightInches > 100D Then
            Throw New InvalidOperationException("Set valid paper width and height in inches (0.10 to 100).")
        End If

        ' Inches are converted to hundredths with CInt, which rounds half to even. For example,
        ' 1.5 gives 150, and 1.505 gives 150.5, which rounds to 150.
        settings.Width = CInt(widthInches * 100D)
        settings.Height = CInt(heightInches * 100D)

        ' The template is looked up in Templates\BatchCodes or Templates\Barcodes under the
        ' current directory, by the name shown in ComboBox2 plus ".rdlc".
        Dim reportPath = Path.Combine(Environment.CurrentDirectory, "Templates",
                                      If(settings.IsBatch, "BatchCodes", "Barcodes"),
                                      ComboBox2.Text & ".rdlc")
        If Not File.Exists(reportPath) Then
            Throw New FileNotFoundException("The selected report template was not found.")
        End If

        settings.Definition = File.ReadAllText(reportPath)
        Return settings
    End Function

    ''' <summary>
    ''' Guards against printing with data loaded from one database or branch after the main form has
    ''' switched to another. It compares against the values saved by CapturePrintSettings.
    ''' </summary>
    Private Sub CheckPrintContext(settings As BulkPrintSettings)
        If settings.Connection <> MdiMainFrm.DTConText.Text OrElse
           settings.Branch <> MdiMainFrm.branchlbl.Text Then
            Throw New InvalidOperationException("The active database or branch changed. Stop and reload the voucher before printing again.")
        End If
    End Sub

    ''' <summary>
    ''' The grid must commit first, and then the binding source, so that the DataRows hold the typed
    ''' values the snapshots will read. A value the grid rejects stops the print.
    ''' </summary>
    Private Sub CommitPrintEdits()
        If Not TransactionsTBLDataGridView.EndEdit() Then
            Throw New InvalidOperationException("Correct the current grid value before printing.")
        End If
        TransactionsTBLBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Clones the table schema and imports only this row, which gives an independent one-row copy.
    ''' The copy count is validated at this point, so an invalid MQty aborts the whole snapshot.
    ''' </summary>
    Private Function SnapshotPrintEntry(gridRow As DataGridViewRow) As BulkPrintEntry
        Dim rowView = TryCast(gridRow.DataBoundItem, DataRowView)
        If rowView Is Nothing Then Throw New InvalidOperationException("Load voucher items before printing.")

        Dim entryData = rowView.Row.Table.Clone()
        entryData.ImportRow(rowView.Row)
        Return New BulkPrintEntry With {
            .GridRow = gridRow,
            .GridRowNumber = gridRow.Index + 1,
            .RowData = entryData.Rows(0),
            .Copies = ValidatePrintCopies(entryData.Rows(0)("MQty"))
        }
    End Function

    ''' <summary>
    ''' With onlyRow, only that row is considered. Otherwise every grid row is considered.
    ''' </summary>
    Private Function SnapshotPrintRows(Optional onlyRow As DataGridViewRow = Nothing) As List(Of BulkPrintEntry)
        Dim entries As New List(Of BulkPrintEntry)()
        Dim rows As IEnumerable(Of DataGridViewRow) = TransactionsTBLDataGridView.Rows.Cast(Of DataGridViewRow)()
        If onlyRow IsNot Nothing Then rows = New DataGridViewRow() {onlyRow}

        For Each gridRow In rows
            If gridRow.IsNewRow Then Continue For

            ' In batch mode, bound rows without a batch code are skipped before their quantity is
            ' validated, so an invalid MQty on such a row does not stop the run.
            If BatchCodePrintRDO.Checked Then
                Dim rowView = TryCast(gridRow.DataBoundItem, DataRowView)
                If rowView IsNot Nothing AndAlso PrintRowText(rowView.Row, "MBatchCode") = "" Then Continue For
            End If

            Dim entry = SnapshotPrintEntry(gridRow)
            ' Rows whose quantity is 0 are left out. This means every entry passed to printing has
            ' at least one copy.
            If entry.Copies > 0 Then entries.Add(entry)
        Next

        If entries.Count = 0 Then
            Throw New InvalidOperationException(If(BatchCodePrintRDO.Checked, "There are no rows with a batch code and a print quantity greater than zero.", "There are no rows with a print quantity greater than zero."))
        End If
        Return entries
    End Function

    ''' <summary>
    ''' Remembers each locked control's Enabled state in printControlStates and restores exactly
    ''' those states afterwards, so controls that were already disabled stay disabled. PrintBtn
    ''' stays enabled only for bulk runs.
    ''' </summary>
    Private Sub SetPrintBusy(value As Boolean, bulk As Boolean)
        printOperationBusy = value
        bulkPrintRunning = value AndAlso bulk
        If value Then
            printControlStates.Clear()
            Dim lockedControls As Control() = {
                TransactionsTBLDataGridView, VoucherCmb, VcNoTxt, BarcodePrintRDO, BatchCodePrintRDO,
                ComboBox2, PrinerCombo, PageSizeTemplateComboBox, PrintWidthTextBox, PrintHeightTextBox,
                Button3, MQtyTextBox, TransactionsTBLBindingNavigator
            }
            For Each printControl In lockedControls
                printControlStates(printControl) = printControl.Enabled
                printControl.Enabled = False
            Next
            PrintBtn.Enabled = bulk
        Else
            For Each state In printControlStates
                state.Key.Enabled = state.Value
            Next
            printControlStates.Clear()
            PrintBtn.Enabled = True
            PrintBtn.Text = If(pendingPrintRun Is Nothing, "Print", "Review interrupted print")
            Button3.Text = "Show Preview"
        End If
        UseWaitCursor = value
    End Sub

    ''' <summary>
    ''' Returns the trimmed text, or "" when the column does not exist or the value is null, so
    ''' callers can compare without null checks.
    ''' </summary>
    Private Shared Function PrintRowText(row As DataRow, name As String) As String
        Return If(row.Table.Columns.Contains(name) AndAlso Not row.IsNull(name), Convert.ToString(row(name)).Trim(), "")
    End Function

    ''' <summary>
    ''' Builds the report data for one grid row from copies of the master tables. It needs exactly
    ''' one item row whose ItemCode matches the row's MItemCode, ignoring case, and exactly one
    ''' company row. The caller owns the returned DataSet; if anything fails, it is disposed before
    ''' the error is rethrown.
    ''' </summary>
    Friend Shared Function BuildPrintRowData(row As DataRow, isBatch As Boolean, items As DataTable, batches As DataTable, company As DataTable, conversions As DataTable) As DataSet
        If items.Rows.Count <> 1 Then Throw New InvalidOperationException("The item master is missing or ambiguous for this row.")
        If company.Rows.Count <> 1 Then Throw New InvalidOperationException("Exactly one company record is required for the active branch.")

        Dim itemCode = PrintRowText(row, "MItemCode")
        If Not String.Equals(itemCode, PrintRowText(items.Rows(0), "ItemCode"), StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("The loaded item does not match the selected row.")
        End If

        Dim ds As New DataSet()
        Dim item As DataTable = Nothing, batch As DataTable = Nothing, value As String = Nothing
        Dim company_table As DataTable = Nothing, convert_table As DataTable = Nothing, barcodeImage As DataTable = Nothing
        Try
            item = items.Copy()
            item.TableName = "Items"
            ds.Tables.Add(item)

            ' Only the schema is copied here; the matching batch row is imported below.
            batch = batches.Clone()
            batch.TableName = "BachCode"
            ds.Tables.Add(batch)

            value = PrintRowText(row, If(isBatch, "MBatchCode", "MBarcode"))
            If value = "" Then Throw New InvalidOperationException("The selected row has no " & If(isBatch, "batch code.", "barcode."))

            ' In batch mode, exactly one batch must match both the item code and the batch code,
            ' ignoring case. The voucher row's packing and expiry dates, when present, replace the
            ' master values in the copy only.
            If isBatch Then
                For Each source As DataRow In batches.Rows
                    If String.Equals(PrintRowText(source, "BatchItemCode"), itemCode, StringComparison.OrdinalIgnoreCase) AndAlso
                       String.Equals(PrintRowText(source, "BatchCode"), value, StringComparison.OrdinalIgnoreCase) Then
                        batch.ImportRow(source)
                    End If
                Next
                If batch.Rows.Count <> 1 Then Throw New InvalidOperationException("The batch is missing or ambiguous for this item.")
                If Not row.IsNull("MBatchPackingDt") Then batch.Rows(0)("BatchPackingDate") = row("MBatchPackingDt")
                If Not row.IsNull("MBatchExpiry") Then batch.Rows(0)("BatchExpiry") = row("MBatchExpiry")
            Else
                ' In barcode mode, the copied item row takes the voucher's barcode, and the source
                ' item table keeps its own value.
                item.Rows(0)("ItemBarcode") = value
            End If

            company_table = company.Copy()
            company_table.TableName = "Company"
            ds.Tables.Add(company_table)

            convert_table = conversions.Copy()
            convert_table.TableName = "UnitConversion"
            ds.Tables.Add(convert_table)

            barcodeImage = New DataTable("Barcode")
            barcodeImage.Columns.Add("IMGID", GetType(Integer))
            barcodeImage.Columns.Add("BarcodePIC", GetType(Byte()))
            ds.Tables.Add(barcodeImage)

            ' The image is drawn at 800 by 200 pixels with a margin of 10 and no human-readable
            ' text, then stored as PNG bytes in the single Barcode row with IMGID 1.
            Dim writer As New BarcodeWriter() With {.Format = BarcodeFormat.CODE_128}
            With writer.Options
                .PureBarcode = True
                .Width = 800
                .Height = 200
                .Margin = 10
            End With

            Using barcodeBitmap As Bitmap = writer.Write(value)
                Using imageStream As New MemoryStream()
                    barcodeBitmap.Save(imageStream, System.Drawing.Imaging.ImageFormat.Png)
                    barcodeImage.Rows.Add(1, imageStream.ToArray())
                End Using
            End Using
            Return ds
        Catch
            ds.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Passes Nothing as the third argument to RenderPrintPreviewAsync, so only the viewer and the
    ''' cancellation token are supplied.
    ''' </summary>
    Friend Shared Function WaitForPrintPreviewAsync(viewer As ReportViewer, token As CancellationToken) As Task
        Return RenderPrintPreviewAsync(viewer, token, Nothing)
    End Function

    ''' <summary>
    ''' Renders the report once and prints it copies times as one collated spool job. Width and
    ''' height are in hundredths of an inch. onSubmitting runs immediately before the spooler
    ''' hand-off; after that point, cancellation can no longer stop the job. The rendered page
    ''' streams are always disposed.
    ''' </summary>
    Friend Shared Sub PrintRowReport(report As LocalReport, printerName As String, width As Integer, height As Integer, copies As Integer, token As CancellationToken, Optional documentName As String = "DordaFen bulk label", Optional onSubmitting As Action = Nothing)
        Dim streams As New List(Of Stream)()
        Try
            Dim invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            ' Page size is written with the invariant culture, so 150 becomes "1.5in" whatever the
            ' regional decimal separator. Margins are zero to match the PaperSize set below.
            Dim deviceInfo = "<DeviceInfo><OutputFormat>EMF</OutputFormat>" &
                    "<PageWidth>" & (CDec(width) / 100D).ToString(invariant) & "in</PageWidth>" &
                    "<PageHeight>" & (CDec(height) / 100D).ToString(invariant) & "in</PageHeight>" &
                    "<MarginTop>0in</MarginTop><MarginLeft>0in</MarginLeft><MarginRight>0in</MarginRight><MarginBottom>0in</MarginBottom></DeviceInfo>"
            Dim warnings() As Warning = Nothing
            ' The "Image" renderer calls back once per page, and each page goes into its own
            ' MemoryStream, so the streams list ends up holding every page in order.
            report.Render("Image", deviceInfo,
                Function(streamName As String, extension As String, textEncoding As Encoding, mimeType As String, willSeek As Boolean) As Stream
                    Dim pageStream As New MemoryStream()
                    streams.Add(pageStream)
                    Return pageStream
                End Function, warnings)
            If streams.Count = 0 Then Throw New InvalidOperationException("The report generated no printable pages.")
            token.ThrowIfCancellationRequested()

            Using document As New PrintDocument()
                Dim printedPages As Integer
                document.DocumentName = documentName
                document.PrinterSettings.PrinterName = printerName
                ' Copies are repeated in PrintPage rather than by the driver, so the printer
                ' setting stays at 1.
                document.PrinterSettings.Copies = 1S

                document.DefaultPageSettings.PaperSize = New PaperSize("Custom", width, height)
                document.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
                ' StandardPrintController spools without showing the print progress dialog.
                document.PrintController = New StandardPrintController()

                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        e.Graphics.Clear(Color.White)
                        ' Pages cycle by modulo, which collates copies. For example, 2 pages and 3
                        ' copies draw p1, p2, p1, p2, p1, p2, then stop when printedPages reaches
                        ' 6. The first page is always drawn, because the event fires before
                        ' HasMorePages is checked.
                        Dim source As Stream = streams(printedPages Mod streams.Count)
                        ' Each Metafile is read from the start of its stream, because the same
                        ' stream is read again for every copy.
                        source.Position = 0
                        Using pageImage As New Metafile(source)
                            e.Graphics.DrawImage(pageImage, New Rectangle(0, 0, width, height))
                        End Using
                        printedPages += 1
                        e.HasMorePages = printedPages < copies * streams.Count
                    End Sub

                token.ThrowIfCancellationRequested()
                If onSubmitting IsNot Nothing Then onSubmitting.Invoke()
                document.Print()
                token.ThrowIfCancellationRequested()
            End Using
        Finally
            For Each renderedStream As Stream In streams
                renderedStream.Dispose()
            Next
        End Try
    End Sub

    ''' <summary>
    ''' While busy, closing is refused and cancellation is requested; the user has to close again
    ''' once the run stops. Otherwise, the viewers are reset before the preview DataSet they may
    ''' still reference is disposed.
    ''' </summary>
    Private Sub BulkPrinting_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If printOperationBusy Then
            e.Cancel = True
            If printCancellation IsNot Nothing Then printCancellation.Cancel()
            Return
        End If

        If previewRowData IsNot Nothing Then
            BarcodeRptView.Reset()
            BatchCodeRptView.Reset()
            previewRowData.Dispose()
            previewRowData = Nothing
        End If
    End Sub

End Class
End Namespace
