' Runs the bulk label print form's startup, voucher loading and print-mode switching. On load it
' binds the grid to printTransactions, fills the company and voucher tables over the main form's
' connection text, and restores the last print mode, voucher, template, page size and printer from
' one-line files in the application directory. Editing the voucher name or number reloads that
' voucher's lines for the current branch and sets each row's quantity to paid plus free quantity.
' The radio buttons switch between barcode and batch-code mode, which swaps report views, grid
' columns and template lists. The flags restoringPrintSelections, printOperationBusy and
' voucherLoadingReady stop handlers from saving or reloading while selections are being restored
' or a print is running.
Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents MItemCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBarcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintRowButton As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents bulkPrintStatus As System.Windows.Forms.TextBox
    Friend WithEvents CheckQueueLink As System.Windows.Forms.LinkLabel

#Region "Private Class QueueJobStatus"
    ''' <summary>
    ''' Builds a readable name for a print entry, such as "Grid row 3 (Soap 100g)". It uses the item
    ''' name and falls back to the item code, so row 3 with an empty name and code "A12" gives "Grid
    ''' row 3 (A12)". When both are empty, the parentheses are dropped.
    ''' </summary>
    Private Shared Function DescribePreflightRow(entry As BulkPrintEntry) As String
        Dim description = "Grid row " & entry.GridRowNumber.ToString(Globalization.CultureInfo.CurrentCulture)
        Dim itemDescription = PrintRowText(entry.RowData, "MItemName")
        If itemDescription = "" Then
            itemDescription = PrintRowText(entry.RowData, "MItemCode")
        End If

        If itemDescription <> "" Then
            description &= " (" & itemDescription & ")"
        End If

        Return description
    End Function
#End Region

#Region "Private Class BulkLabelStatusForm"

    '''Creates a unique Windows print-job name for one bulk print operation
    Friend Shared Function NewBulkJobName() As String
        ' The "N" format writes the GUID as 32 hex digits with no hyphens or braces. The same
        ' string must be passed as documentName to ReadBulkQueueStatus for the job to be found.
        Return "DordaFen bulk label " & Guid.NewGuid().ToString("N")
    End Function

    '''Reads the printer queue status knowing the job name
    Private Shared Function ReadBulkQueueStatus(printerName As String, documentName As String) As String
        ' A UNC name such as \\server\queue is split at the first backslash after the leading two,
        ' so serverName becomes "\\server" and queueName becomes "queue". Any other name is
        ' treated as a queue on the local print server.
        Dim serverName As String = Nothing
        Dim queueName = printerName

        'Input Validation
        If printerName.StartsWith("\\", StringComparison.Ordinal) Then
            ' The search starts at index 2 so the two leading backslashes are skipped.
            Dim separatorIndex = printerName.IndexOf("\"c, 2)
            ' Rejects "\\server", which has no queue part, and "\\server\", whose queue part is
            ' empty.
            If separatorIndex < 0 OrElse separatorIndex = printerName.Length - 1 Then
                Return "Invalid Windows printer share name."
            End If

            serverName = printerName.Substring(0, separatorIndex)
            queueName = printerName.Substring(separatorIndex + 1)
        End If

        ' LocalPrintServer is cast to PrintServer so both branches of If share one type. The
        ' server, the queue and the job collection are all disposed by the Using blocks, and
        ' errors from opening them are not caught here.
        Using printServer = If(serverName Is Nothing,
                               CType(New System.Printing.LocalPrintServer(), System.Printing.PrintServer),
                               New System.Printing.PrintServer(serverName))
            Using printQueue = New System.Printing.PrintQueue(printServer, queueName)
                Using jobs = printQueue.GetPrintJobInfoCollection()
                    Dim queueState = printQueue.QueueStatus
                    Dim queueStateNote = If(queueState = System.Printing.PrintQueueStatus.None,
                                            "",
                                            " Printer status: " & queueState.ToString() & ".")
                    Dim visibleJobCount = 0
                    Dim matchingJobStatus As String = Nothing

                    ' Every job in the queue is counted, whatever its name, so the count shows how
                    ' busy the queue is.
                    For Each job In jobs
                        visibleJobCount += 1

                        'Check the job name
                        If String.Equals(job.JobName, documentName, StringComparison.OrdinalIgnoreCase) Then
                            ' A job with no status flags is reported as "queued" rather than
                            ' "None".
                            Dim statusText = If(job.JobStatus = System.Printing.PrintJobStatus.None,
                                                "queued", job.JobStatus.ToString())
                            matchingJobStatus = "Windows job #" & job.JobIdentifier.ToString(Globalization.CultureInfo.CurrentCulture) & " is " & statusText & "."
                        End If
                    Next

                    ' Example: job 17 matches, two jobs are listed and the printer is paused,
                    ' giving "Windows job #17 is queued. Jobs visible in the Windows queue: 2.
                    ' Printer status: Paused."
                    Return If(matchingJobStatus, "No matching job currently visible. Verify the labels at the printer.") &
                           " Jobs visible in the Windows queue: " & visibleJobCount.ToString(Globalization.CultureInfo.CurrentCulture) & "." & queueStateNote
                End Using
            End Using
        End Using
    End Function
#End Region

#Region "Private Shared Reading/Saving printing settings and selections"
    'Reading for "auto set of what was the user's last selection on opening the form and its components, radio buttons"

    Private Shared Function ReadPrintSelection(fileName As String) As String
        ' Returns the first line of the named file in the application directory. It returns ""
        ' when the file is missing or empty, or when reading raises an IO or access error; any
        ' other exception propagates.
        Try
            Dim filePath = System.IO.Path.Combine(My.Application.Info.DirectoryPath, fileName)
            If IO.File.Exists(filePath) Then
                Using reader = New IO.StreamReader(filePath)
                    ' ReadLine returns Nothing for an empty file, and the If turns that into "".
                    Return If(reader.ReadLine(), "")
                End Using
            End If
        Catch ex As IO.IOException
        Catch ex As UnauthorizedAccessException
        End Try

        Return ""
    End Function

    Private Shared Sub SavePrintSelection(fileName As String, value As String)
        Try
            ' Overwrites the whole file with the value and no newline, so ReadPrintSelection gets
            ' it back as the first line. Write failures are swallowed, so a failed save only means
            ' the choice is not remembered.
            IO.File.WriteAllText(System.IO.Path.Combine(My.Application.Info.DirectoryPath, fileName), value)
        Catch ex As IO.IOException
        Catch ex As UnauthorizedAccessException
        End Try
    End Sub

    Private Sub RestorePrintModeSelection()
        ' Only the exact text "BatchCode" selects batch mode. A missing file or any other content
        ' falls back to barcode mode.
        Dim batchCodeMode = ReadPrintSelection("BulkBarcodePrintMode.dll") = "BatchCode"

        '''we want to make sure only 1 is checked
        BarcodePrintRDO.Checked = Not batchCodeMode
        ' Setting Checked raises PrintMode_CheckedChanged, which returns early while
        ' restoringPrintSelections is True. That is why the columns are updated explicitly on the
        ' next line.
        BatchCodePrintRDO.Checked = batchCodeMode
        UpdatePrintModeColumns()
    End Sub

    Private Sub RestoreVoucherSelection()
        Dim savedVoucher = ReadPrintSelection("BulkBarcodeVoucher.dll")
        If savedVoucher = "" Then
            Return
        End If

        ' FindStringExact compares whole item text without regard to case. If the saved voucher is
        ' no longer in the list, the current selection is left unchanged.
        Dim savedVoucherIndex = VoucherCmb.FindStringExact(savedVoucher)
        If savedVoucherIndex >= 0 Then
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so restoring
            ' does not rewrite the file. It does raise TextChanged, but voucherLoadingReady is
            ' only set True after this call in Load.
            VoucherCmb.SelectedIndex = savedVoucherIndex
        End If
    End Sub

    Private Sub VoucherSelectionCommitted(sender As Object, e As EventArgs) Handles VoucherCmb.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only for a user's choice. It is still skipped during
        ' restore, while printing, and when nothing is selected.
        If restoringPrintSelections OrElse printOperationBusy OrElse VoucherCmb.SelectedIndex < 0 Then
            Return
        End If

        ' The display text is saved because RestoreVoucherSelection matches on that same text.
        SavePrintSelection("BulkBarcodeVoucher.dll", VoucherCmb.GetItemText(VoucherCmb.SelectedItem))
    End Sub
#End Region

#Region "Private Form's Loading"
    'Check the printing selection rdos (radio button) label type when the form loads
    'Also check the printer selection if other than default windows printer is chosen in the past

    Private Sub BulkBarcodPrintFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bulkPrintStatus.Visible = False
        ' The grid shows printTransactions through this binding source, so clearing or refilling
        ' that table updates the grid directly.
        TransactionsTBLBindingSource.DataSource = printTransactions
        CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        ' Limits company rows to the current branch. Single quotes are doubled so a branch name
        ' such as O'Neil stays a valid filter literal.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"

        ' The mode must be restored before LoadDLLBarcode, which picks the template folder and
        ' file from whichever radio button is checked.
        RestorePrintModeSelection()

        Try
            VoucherNamesTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            VoucherNamesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherNamesTBL)
            RestoreVoucherSelection()
            ' The flag is set only after the voucher is restored, so TextChanged events from
            ' restoring trigger no loads, and the next line does one explicit load. If the fill
            ' throws, these lines are skipped and the flag is not set here.
            voucherLoadingReady = True
            LoadVoucherTransactions()
        Catch ex As Exception
            MessageBox.Show(Me, "Unable to load the voucher list. " & ex.Message,
                            "Load voucher", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        LoadDLLBarcode()

        ' Cleared last, so the radio and combo handlers fired during restoring neither save files
        ' nor reload templates.
        restoringPrintSelections = False

    End Sub

    ''' <summary>
    ''' Rebuilds the template list for the current mode and the printer list, then applies the first
    ''' line of each saved-choice file. Each step sits behind its own On Error GoTo label, so a
    ''' missing folder or file skips only that step. On Error GoTo -1 clears the active error so the
    ''' next handler can take effect.
    ''' </summary>
    Private Sub LoadDLLBarcode()
        ' on the right hand side of the screen is the template seletion for barcode printing
        'if load barcode selected and template is barcode show barcode template selection
        If BarcodePrintRDO.Checked = True Then
            'load template combo details

            On Error GoTo L0
            ' The list is cleared before GetFiles, so a missing Templates folder leaves it empty
            ' instead of showing the other mode's templates.
            ComboBox2.Items.Clear()
            ' Template folders are resolved from the current working directory, while the
            ' saved-choice files use the application directory; the two can differ.
            Dim mypath As String = System.Environment.CurrentDirectory & "\Templates\Barcodes"
            Dim mybarcodefiles() As String = System.IO.Directory.GetFiles(mypath)
            For Each foundFile As String In mybarcodefiles
                ComboBox2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(foundFile))
            Next
L0:
            On Error GoTo -1
            'select the barcode template last printed from Barcode.dll template

            On Error GoTo L1
            Dim path As String = My.Application.Info.DirectoryPath
            Dim file As String = path & "\Barcode.dll"
            Dim BarcodeTemplateInPrintDLL As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(file)
            Dim templateText = BarcodeTemplateInPrintDLL.ReadLine()
            ' sets combobox2  text to last label selected
            ComboBox2.Text = templateText
            BarcodeTemplateInPrintDLL.Close()
L1:
            On Error GoTo -1
        End If

        ' RestorePrintModeSelection and the radio group keep only one button checked, so only one
        ' of these two blocks fills ComboBox2.
        If BatchCodePrintRDO.Checked = True Then
            'if selected, update the combobox 2 with batchcodes available in template

            On Error GoTo L2
            ComboBox2.Items.Clear()
            Dim mypath As String = System.Environment.CurrentDirectory & "\Templates\BatchCodes"
            Dim mybarcodefiles() As String = System.IO.Directory.GetFiles(mypath)
            For Each foundFile As String In mybarcodefiles
                ComboBox2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(foundFile))
            Next
L2:
            On Error GoTo -1
            'set the combo2 text to last selected batchcode template in BatchCodes.dll

            On Error GoTo L3
            Dim path As String = My.Application.Info.DirectoryPath
            Dim file As String = path & "\BatchCodes.dll"
            Dim BarcodeTemplateInPrintDLL As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(file)
            Dim templateText = BarcodeTemplateInPrintDLL.ReadLine()
            ' sets combobox2  text to last label selected
            ComboBox2.Text = templateText
            BarcodeTemplateInPrintDLL.Close()
L3:
            On Error GoTo -1

        End If

        ' loads the list of printers on the system
        'sets the printer to last selected printer from BarcodePrinter.dll if present
        'otherwise use windows default

        PrinerCombo.Items.Clear()
        ' The list is cleared and rebuilt on every call, so switching modes does not duplicate
        ' printer names.
        For Each pname As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            PrinerCombo.Items.Add(pname)
        Next

        'sets the page type either a4/a5/custom from Barcodepagesize.dll

        On Error GoTo L4
        Dim PageSize As String = My.Application.Info.DirectoryPath
        Dim PageSizeFile As String = PageSize & "\" & "BarcodePageSize.dll"
        Dim PageSizeInPrintDLL As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(PageSizeFile)
        Dim PageText = PageSizeInPrintDLL.ReadLine()
        PageSizeTemplateComboBox.Text = PageText     ' sets template page size combobox dropdown to last selected value of page height /width
        PageSizeInPrintDLL.Close()
L4:
        On Error GoTo -1
        'load custom page size

        If PageSizeTemplateComboBox.Text = "Custom" Then
            'if custom, read page width from BarcodeWidth.dll
            'update text box with last selected value
            On Error GoTo L5
            Dim path As String = My.Application.Info.DirectoryPath
            Dim file As String = path & "\BarcodeWidth.dll"
            Dim Printwidth As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(file)
            Dim printwidthx = Printwidth.ReadLine()
            PrintWidthTextBox.Text = printwidthx
            Printwidth.Close()
L5:
            On Error GoTo -1
            'if custom, read page height from BarcodeHeight.dll
            'update text box with last selected value

            On Error GoTo L6
            Dim heightPath As String = My.Application.Info.DirectoryPath
            Dim heightFile As String = heightPath & "\BarcodeHeight.dll"
            Dim PrintHeight As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(heightFile)
            Dim PrintHeightx = PrintHeight.ReadLine()
            PrintHeightTextBox.Text = PrintHeightx
            PrintHeight.Close()
L6:
            On Error GoTo -1
        End If


        'sets the selected printer from BarcodePrinter.dll if present after checking all installed printers

        On Error GoTo L7
        Dim path2 As String = My.Application.Info.DirectoryPath
        Dim file2 As String = path2 & "\" & "BarcodePrinter.dll"
        Dim PrinterInPrintDLL As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(file2)
        Dim printerText = PrinterInPrintDLL.ReadLine()
        PrinerCombo.Text = printerText
        PrinterInPrintDLL.Close()
L7:

    End Sub

#End Region

#Region "Private Get transactions of selected voucher details"
    'Attach the voucher names to voucher no dll and quantity dll
    'on form load, read the seleced dlls if present and load that in the form

    Private Sub VoucherDetails_TextChanged(sender As Object, e As EventArgs) Handles VoucherCmb.TextChanged, VcNoTxt.TextChanged
        ' Both the voucher name and the number route here, so every keystroke reloads. The call is
        ' skipped while printing because LoadVoucherTransactions clears printTransactions first.
        If printOperationBusy Then
            Return
        End If

        If voucherLoadingReady Then
            LoadVoucherTransactions()
        End If
    End Sub

    Private Sub LoadVoucherTransactions()
        ' Cleared first, so any invalid input leaves an empty grid instead of the previous
        ' voucher's lines.
        printTransactions.Clear()

        Dim voucherName = VoucherCmb.Text.Trim()
        Dim branchName = MdiMainFrm.branchlbl.Text
        Dim invoiceNumber As Integer

        ' Requires a voucher name, a branch, and a number that parses as a non-negative Integer.
        ' For example, "12a", "-1" or "99999999999" leave the grid empty without a message.
        If voucherName = "" OrElse String.IsNullOrWhiteSpace(branchName) OrElse
           Not Integer.TryParse(VcNoTxt.Text.Trim(), invoiceNumber) OrElse invoiceNumber < 0 Then
            Return
        End If

        Try
            TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(printTransactions,
                                                                        voucherName,
                                                                        invoiceNumber,
                                                                        branchName)
            ' Quantities are recomputed after every successful fill, so a reload discards
            ' quantities edited in the grid.
            InitializePrintQuantities()
        Catch ex As Exception
            ' Clears again so a fill that failed partway shows no partial rows.
            printTransactions.Clear()
            MessageBox.Show(Me, "Unable to load the voucher transactions. " & ex.Message,
                            "Load voucher", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub InitializePrintQuantities()
        For Each row In printTransactions
            ' Null quantities count as zero. For example, MQty 4 with MFreeQty 2 becomes 6, and
            ' MQty 10 with a null MFreeQty becomes 10.
            row.MQty = If(row.IsMQtyNull, 0D, row.MQty) + If(row.IsMFreeQtyNull, 0D, row.MFreeQty)
        Next
    End Sub
#End Region

#Region "Private Chnaging printing mode based on Radio Buttons"

    Private Sub PrintMode_CheckedChanged(sender As Object, e As EventArgs) _
        Handles BarcodePrintRDO.CheckedChanged, BatchCodePrintRDO.CheckedChanged

        If printOperationBusy OrElse restoringPrintSelections Then
            Return
        End If

        Dim selectedRadioButton = TryCast(sender, RadioButton)
        ' Switching modes raises CheckedChanged on both buttons, one unchecking and one checking.
        ' Only the newly checked one continues, so the work runs once.
        If selectedRadioButton Is Nothing OrElse Not selectedRadioButton.Checked Then
            Return
        End If

        UpdatePrintModeColumns()
        ' The saved text matches the "BatchCode" test in RestorePrintModeSelection.
        SavePrintSelection("BulkBarcodePrintMode.dll", If(BatchCodePrintRDO.Checked, "BatchCode", "Barcode"))
        LoadDLLBarcode()
    End Sub
#End Region

#Region "Updating datagrid view"

    Private Sub UpdatePrintModeColumns()
        BarcodeRptView.Visible = BarcodePrintRDO.Checked
        BatchCodeRptView.Visible = BatchCodePrintRDO.Checked

        With TransactionsTBLDataGridView
            ' Columns("PrintRowButton") is looked up by column name and moved to the last display
            ' position.
            .Columns("PrintRowButton").DisplayIndex = .Columns.Count - 1
            ' A half-typed cell is committed, or discarded if it cannot be, before read-only and
            ' visibility change under it.
            If Not .EndEdit() Then
                .CancelEdit()
            End If
            .ReadOnly = False

            For Each col As DataGridViewColumn In .Columns
                ' Only the quantity column stays editable; every other column, the button column
                ' included, becomes read-only.
                col.ReadOnly = col.DataPropertyName <> "MQty"

                Dim visible As Boolean
                Select Case col.DataPropertyName
                    ' Key columns are always hidden, and Continue For skips the styling below.
                    Case "MItemCode", "MVoucherName", "MInvNo"
                        col.Visible = False
                        Continue For

                    Case "MBarcode"

                        visible = BarcodePrintRDO.Checked

                    Case "MQty"

                        visible = True
                        ' "F2" shows two decimals, so a quantity of 6 displays as 6.00.
                        col.DefaultCellStyle.Format = "F2"

                    Case "MBatchCode", "MBatchPackingDt", "MBatchExpiry"

                        visible = BatchCodePrintRDO.Checked
                    Case Else

                        ' Columns not named above, such as any column with no data property, are
                        ' always shown and keep their own styles.
                        col.Visible = True
                        Continue For

                End Select

                col.Visible = visible
                ' Columns for the inactive mode get greyed styles, and Color.Empty restores the
                ' grid's defaults when they become active again.
                col.DefaultCellStyle.BackColor =
                    If(visible, Color.Empty, SystemColors.Control)
                col.DefaultCellStyle.ForeColor =
                    If(visible, Color.Empty, SystemColors.GrayText)
                col.DefaultCellStyle.SelectionBackColor =
                    If(visible, Color.Empty, SystemColors.Control)
                col.DefaultCellStyle.SelectionForeColor =
                    If(visible, Color.Empty, SystemColors.GrayText)
            Next
        End With
    End Sub

#End Region

#Region "Private Printing based on item-wise"

#Region "Data grid view "

    Private Sub TransactionsGrid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) _
        Handles TransactionsTBLDataGridView.DataError
        ' Raised when typed text cannot be converted, for example "abc" in the quantity column.
        ' The grid's own exception dialog is suppressed, and Cancel keeps the user in the cell
        ' until the value is fixed or the edit is cancelled.
        e.ThrowException = False
        e.Cancel = True
        MessageBox.Show(Me, "Please check the quantity entered.",
                        "Invalid value", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

#End Region


    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) _
        Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit push an edit still open in the grid into the dataset; without them
        ' UpdateAll would miss it.
        Me.TransactionsTBLBindingSource.EndEdit()
        ' UpdateAll writes every pending change in DordaFenDBDataSet back to the database.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub FillByItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemCodeToolStripButton.Click
        Try
            ' Reloads ItemHeadTbl with rows matching the code in the toolstrip box. Errors are
            ' shown as a plain message box.
            Me.ItemHeadTblTableAdapter.FillByItemCode(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByBatchCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBatchCodeToolStripButton.Click
        Try
            ' Reloads BatchHead with rows matching the batch code in the toolstrip box, handling
            ' errors the same way.
            Me.BatchHeadTableAdapter.FillByBatchCode(Me.DordaFenDBDataSet.BatchHead, Me.BatchCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region
End Class
End Namespace
