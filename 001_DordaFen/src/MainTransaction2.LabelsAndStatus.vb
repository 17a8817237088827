' Supports the transaction form with helper-form launchers, lookup-table reloads, barcode and
' batch-code label printing, and voucher open/close tracking. Bulk label printing is a relay
' between two timers: the bulk menu item prints the first grid row and enables the label form's
' timer, and each tick of this form's timer moves one row forward, prints it, stops itself and
' enables the label form's timer again. Voucher locking keeps at most one held voucher in the
' openedVoucher fields. UpdateVoucherOpen claims a TransactionSingleTBL row and releases the
' previous one in one transaction, UpdateVoucherClose releases it, and TrackSavedVoucher adopts a
' just-saved voucher.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Threading
Imports ZXing
Imports System.IO.FileStream
Imports System.IO
Imports System.Drawing.Imaging
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports System.Drawing.Drawing2D

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

#Region "Code for Open voucher flags"
    ''' <summary>
    ''' Trimmed keys of the voucher this form holds open, read from MSBranch, MSVoucherName and
    ''' MSInvNo; RememberOpenedVoucher sets every openedVoucher field together, UpdateVoucherClose
    ''' clears them together, and openedVoucherRow being Nothing means nothing is held.
    ''' </summary>
    Private openedVoucherBranch As String
    Private openedVoucherName As String
    Private openedVoucherNumber As String
    ''' <summary>
    ''' PC name written to OpenVoucherPCName when the voucher was opened; the close query matches on
    ''' it, so it must remain the value used at open time.
    ''' </summary>
    Private openedVoucherPCName As String
    ''' <summary>
    ''' Connection string the voucher was opened on; closes run against it, and UpdateVoucherOpen
    ''' refuses a new voucher on a different string while one is held.
    ''' </summary>
    Private openedVoucherConnectionString As String
    ''' <summary>
    ''' Row whose IsOpenVoucher and OpenVoucherPCName columns mirror the database status of the held
    ''' voucher.
    ''' </summary>
    Private openedVoucherRow As DataRow
    ''' <summary>
    ''' Set by TrackSavedVoucher to the invoice number of the last saved voucher.
    ''' </summary>
    Private viewedVoucherNumber As String
#End Region
#Region "dGlobal variables"
#End Region
#Region "Global variables"
#End Region

    ''' <summary>
    ''' Opens the un-hold form only when the transaction grid has no rows, so a held voucher is not
    ''' loaded on top of current entries.
    ''' </summary>
    Private Sub UnHoldBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnHoldBtn.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            If TransactionsTBLDataGridView.RowCount <> "0" Then
                MsgBox("Cant Un Hold With Entries.")
            Else
                UnHoldFrm.Show()
                UnHoldFrm.TopMost = True
            End If
        Else
            If TransactionsTBLDataGridView.RowCount <> "0" Then
                MsgBox("Cant Un Hold With Entries.")
            Else
                UnHoldFrm.Show()
                UnHoldFrm.TopMost = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the stock transfer request form in item-code search mode and, when a grid row is
    ''' selected, passes its column 17 value as search text and calls SelectItem so the form starts
    ''' on that item.
    ''' </summary>
    Private Sub StockOrderRequestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockOrderRequestToolStripMenuItem.Click
        StockTransferRequestForm.Show()
        StockTransferRequestForm.TopMost = True
        StockTransferRequestForm.ItemSearchModeComboBox.Text = "Item Code Search"
        If TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then
            StockTransferRequestForm.SearchText2.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
            StockTransferRequestForm.SelectItem()
        End If
    End Sub

    ''' <summary>
    ''' Reloads lookup tables from the database named by DTConText; each adapter's connection string
    ''' is set just before its Fill, so a changed connection takes effect for every table.
    ''' </summary>
    Private Sub RefreshItmBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshItmBtn.Click

        Me.Cursor = Cursors.WaitCursor
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)
        Me.ItemHeadSettingsTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadSettingsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadSettings)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Item heads are reloaded only through FillByItemContinuation with the value Continue, not
        ' a plain Fill.
        Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, "Continue")
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        ' Only categories whose IsEnable is Enable are listed, sorted ascending on the second grid
        ' column, and CategoryColor is called after the filter and sort are in place.
        Me.CategoryHeadBindingSource.Filter = "IsEnable ='Enable'"
        Me.CategoryHeadDataGridView.Sort(Me.CategoryHeadDataGridView.Columns(1), ComponentModel.ListSortDirection.Ascending)
        CategoryColor()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WeighingScalePriceUpdaterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeighingScalePriceUpdaterToolStripMenuItem.Click
        WeighingScaleUpdater.TopMost = True
        WeighingScaleUpdater.Show()
    End Sub

    ''' <summary>
    ''' Switches searching to batch-code scanning: the search panel fills the form, focus moves to
    ''' SearchText2 for the scanner, and the batch button gets the highlight color while the other
    ''' mode buttons get the base color.
    ''' </summary>
    Private Sub BatchSelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchSelBtn.Click
        SearchPnl2.BringToFront()
        SearchPnl2.Dock = DockStyle.Fill
        ItemSearchModeComboBox.Text = "Batch Code Scan"
        SearchText2.Focus()
        btnproductlist.BackColor = Color.FromArgb(89, 15, 56)
        ScanBtnBr.BackColor = Color.FromArgb(89, 15, 56)
        TypeSearchBTN.BackColor = Color.FromArgb(89, 15, 56)
        MenuMainBtn.BackColor = Color.FromArgb(89, 15, 56)
        BatchSelBtn.BackColor = Color.FromArgb(127, 69, 100)
    End Sub

    ''' <summary>
    ''' The quantity form is opened only when the grid has at least one row to apply a quantity to.
    ''' </summary>
    Private Sub WeightBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeightBtn.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            QtyPOSFrm.Show()
            QtyPOSFrm.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Starts bulk barcode printing at the first row. LabelPrintTimer is enabled and then disabled
    ''' inside this handler, so it ends stopped; printing continues through the label form's timer.
    ''' </summary>
    Private Sub BarcodeBulkPrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodeBulkPrintToolStripMenuItem.Click

        LabelPrintTimer.Enabled = True
        Me.TransactionsTBLBindingSource.MoveFirst()
        PrintBarcode()
        BarcodeFrm4.LabelPrintTimer.Enabled = True
        LabelPrintTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Encodes the current row's column 18 value as a CODE_128 image without human-readable text,
    ''' shows it in BarcodePICPictureBox, saves pending BarcodeImageTbl changes, and fills the label
    ''' form with the column 17 item code and quantity Val(column 28) + Val(column 111), e.g. 3 and
    ''' 2 give 5. Any error, including no current row, jumps to L0 and the sub ends quietly without
    ''' showing the form.
    ''' </summary>
    Private Sub PrintBarcode()
        On Error GoTo L0
        Dim writer As New BarcodeWriter()
        writer.Format = BarcodeFormat.CODE_128
        writer.Options.PureBarcode = True

        Me.BarcodePICPictureBox.Image = writer.Write(TransactionsTBLDataGridView.CurrentRow.Cells(18).Value)
        ' Validate commits any edit in progress in bound controls before EndEdit closes the
        ' binding source edit and Update writes the dataset back.
        Me.Validate()

        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.BarcodeImageTblTableAdapter.Update(Me.DordaFenDBDataSet)

        BarcodeFrm4.ItemCodeTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
        BarcodeFrm4.QtyTxt.Text = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + Val(TransactionsTBLDataGridView.CurrentRow.Cells(111).Value)
        BarcodeFrm4.Show()
        BarcodeFrm4.TopMost = True
L0:
    End Sub

    Private Sub BarcodePrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodePrintToolStripMenuItem.Click
        PrintBarcode()
    End Sub

    ''' <summary>
    ''' Each tick prints the next row. It stops at the last row: Position &gt;= Count - 1 also
    ''' catches an empty list, where Position and Count - 1 are both -1. E.g. with 3 rows at
    ''' position 0, two ticks print rows 1 and 2, and a tick at position 2 only stops the timer.
    ''' After printing, the timer stops itself and enables the label form's timer.
    ''' </summary>
    Private Sub LabelPrintTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPrintTimer.Tick
        If TransactionsTBLBindingSource.Position >= TransactionsTBLBindingSource.Count - 1 Then
            LabelPrintTimer.Enabled = False
            Return
        End If

        Me.TransactionsTBLBindingSource.MoveNext()

        PrintBarcode()
        LabelPrintTimer.Enabled = False

        BarcodeFrm4.LabelPrintTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Same relay as barcode bulk printing, but for batch codes through BatchCodeFrm4 and
    ''' BatchLabelPrintTimer.
    ''' </summary>
    Private Sub BatchCodeBulkPrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchCodeBulkPrintToolStripMenuItem.Click

        BatchLabelPrintTimer.Enabled = True
        Me.TransactionsTBLBindingSource.MoveFirst()
        PrintBatchCode()
        BatchCodeFrm4.BatchLabelPrintTimer.Enabled = True
        BatchLabelPrintTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Same flow as PrintBarcode, but it encodes the column 24 batch code and also passes it to
    ''' BatchTxt; errors end at L0 without showing the form.
    ''' </summary>
    Private Sub PrintBatchCode()
        On Error GoTo L0
        Dim writer As New BarcodeWriter()
        writer.Format = BarcodeFormat.CODE_128
        writer.Options.PureBarcode = True

        Me.BarcodePICPictureBox.Image = writer.Write(TransactionsTBLDataGridView.CurrentRow.Cells(24).Value)
        Me.Validate()

        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.BarcodeImageTblTableAdapter.Update(Me.DordaFenDBDataSet)


        BatchCodeFrm4.ItemCodeTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
        BatchCodeFrm4.BatchTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
        BatchCodeFrm4.QtyTxt.Text = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + Val(TransactionsTBLDataGridView.CurrentRow.Cells(111).Value)
        BatchCodeFrm4.Show()
        BatchCodeFrm4.TopMost = True
L0:
    End Sub

    Private Sub BatchCodePrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchCodePrintToolStripMenuItem.Click
        PrintBatchCode()
    End Sub

    ''' <summary>
    ''' Unlike the barcode tick, a row with an empty or missing column 24 value is moved past
    ''' without printing, and the timer stays enabled so the next tick moves on. Only a printed row
    ''' stops this timer and hands off to the batch label form's timer.
    ''' </summary>
    Private Sub BatchLabelPrintTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchLabelPrintTimer.Tick
        If TransactionsTBLBindingSource.Position >= TransactionsTBLBindingSource.Count - 1 Then
            BatchLabelPrintTimer.Enabled = False
            Return
        End If
        Me.TransactionsTBLBindingSource.MoveNext()
        If TransactionsTBLDataGridView.CurrentRow IsNot Nothing AndAlso TransactionsTBLDataGridView.CurrentRow.Cells(24).Value IsNot Nothing AndAlso TransactionsTBLDataGridView.CurrentRow.Cells(24).Value.ToString() <> "" Then
            PrintBatchCode()
            BatchLabelPrintTimer.Enabled = False
            BatchCodeFrm4.BatchLabelPrintTimer.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' When compulsory shifts are set to Allow, the Z-report button goes through the shift form;
    ''' otherwise it opens the POS Z report directly.
    ''' </summary>
    Private Sub ZrptBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZrptBtn.Click
        If MdiMainFrm.CompolsoryShiftTxt.Text = "Allow" Then
            ShiftFrm.Show()
            ShiftFrm.TopMost = True
        Else
            ZReportPOS.Show()
            ZReportPOS.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Refills UnitConvertionHead with rows matching the barcode typed in the tool strip box; any
    ''' failure is shown as a message and not rethrown.
    ''' </summary>
    Private Sub FillByConvBarcodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByConvBarcodeToolStripButton.Click
        Try
            Me.UnitConvertionHeadTableAdapter.FillByConvBarcode(Me.DordaFenDBDataSet.UnitConvertionHead, Me.ConvBarcodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills UnitConvertionHead by the item code typed in the tool strip box, reporting failures
    ''' as a message.
    ''' </summary>
    Private Sub FillByConvItemCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByConvItemCodeToolStripButton.Click
        Try
            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, Me.ConvItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads item heads for whatever continuation value is typed, unlike RefreshItmBtn, which
    ''' always uses Continue.
    ''' </summary>
    Private Sub FillByItemContinuationToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByItemContinuationToolStripButton1.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, ItemContinuationToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows DesignModeChk only while quick print is selected, then rewrites PrintTypes.dll in the
    ''' application folder with the line QuickPrint.
    ''' </summary>
    Private Sub RadioQuickPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQuickPrint.CheckedChanged
        If RadioQuickPrint.Checked = True Then
            DesignModeChk.Visible = True
        Else
            DesignModeChk.Visible = False
        End If

        Dim pth As String = My.Application.Info.DirectoryPath
        Dim strpath As String = pth & "\PrintTypes.dll"

        Dim strpath1 As String = strpath
        ' Deleting first means the append-mode writer below leaves the file holding exactly one
        ' line.
        If System.IO.File.Exists(strpath1) Then
            System.IO.File.Delete(strpath1)
        End If

        Dim sw As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(strpath, True)
        sw.WriteLine("QuickPrint")
        sw.Close()

    End Sub

    Private Sub KOT2Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KOT2Btn.Click
        KOT2Form.Show()
        KOT2Form.TopMost = True
    End Sub

    ''' <summary>
    ''' Clears the shift text on the main form, shows the re-login form, then closes this form.
    ''' </summary>
    Private Sub LogoutBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutBtn.Click
        MdiMainFrm.ShiftTXT.Text = ""
        ReLoginFrm.Show()
        Me.Close()
    End Sub

    Private Sub OrderChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderChk.CheckedChanged

    End Sub

    ''' <summary>
    ''' Claims voucherRow for this PC and returns True, or shows a warning and returns False;
    ''' Nothing succeeds with no change. The open update and, when another voucher was held, the
    ''' close of the old one run in a single transaction, so if the claim fails the exception skips
    ''' Commit and the old lock stays in place. The in-memory rows and the openedVoucher fields
    ''' change only after Commit.
    ''' </summary>
    Private Function UpdateVoucherOpen(ByVal voucherRow As DataRow) As Boolean
        If voucherRow Is Nothing Then
            Return True
        End If

        Try
            Dim voucherBranch As String = Convert.ToString(voucherRow("MSBranch")).Trim()
            Dim voucherName As String = Convert.ToString(voucherRow("MSVoucherName")).Trim()
            Dim voucherNumber As String = Convert.ToString(voucherRow("MSInvNo")).Trim()
            Dim pcName As String = MdiMainFrm.PCNameTxt.Text
            Dim connectionString As String = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            Dim sameVoucher As Boolean
            ' When the held voucher is reopened, no close is issued; the open query's second
            ' clause lets this PC's own Open mark match again.
            sameVoucher = openedVoucherRow IsNot Nothing AndAlso
                          openedVoucherBranch = voucherBranch AndAlso
                          openedVoucherName = voucherName AndAlso
                          openedVoucherNumber = voucherNumber

            ' The old voucher is closed on the new connection, so a voucher held on a different
            ' connection string must be closed first; the throw lands in the Catch and returns
            ' False.
            If openedVoucherRow IsNot Nothing AndAlso openedVoucherConnectionString <> connectionString Then
                Throw New InvalidOperationException("Close the current voucher before changing the database connection.")
            End If

            Using dbcon As New SqlConnection(connectionString)
                dbcon.Open()
                Using transaction As SqlTransaction = dbcon.BeginTransaction()
                    Using openCommand As SqlCommand = CreateVoucherStatusCommand(dbcon, transaction, voucherBranch, voucherName, voucherNumber, pcName, "Open")

                        ' Zero affected rows is reported as the voucher being open elsewhere; it
                        ' also happens when no row has these keys.
                        If openCommand.ExecuteNonQuery() = 0 Then
                            Throw New InvalidOperationException("This voucher is already open on another computer.")
                        End If
                    End Using

                    If openedVoucherRow IsNot Nothing AndAlso Not sameVoucher Then

                        ' Uses the old voucher's saved PC name so the close query's PC check
                        ' matches the row it marked; the affected count is not checked.
                        Using closeCommand As SqlCommand = CreateVoucherStatusCommand(dbcon, transaction, openedVoucherBranch, openedVoucherName, openedVoucherNumber, openedVoucherPCName, "Close")

                            closeCommand.ExecuteNonQuery()
                        End Using
                    End If

                    transaction.Commit()
                End Using
            End Using

            ' The old row is marked Close in memory only now that the database change has
            ' committed.
            If openedVoucherRow IsNot Nothing AndAlso Not sameVoucher Then
                SetVoucherRowStatus(openedVoucherRow, "Close", openedVoucherPCName)
            End If

            RememberOpenedVoucher(voucherRow, pcName, connectionString)
            Return True
        Catch ex As Exception
            MessageBox.Show("Could not open the voucher. " & ex.Message, "Voucher status", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Releases the held voucher on the connection it was opened with. The in-memory row is marked
    ''' Close only when the update matched a row, but the fields are cleared whenever the command
    ''' runs without error. On an exception the fields stay set and False is returned. With no held
    ''' voucher it returns True at once.
    ''' </summary>
    Private Function UpdateVoucherClose() As Boolean

        If openedVoucherRow Is Nothing Then
            Return True
        End If

        Try
            Using dbcon As New SqlConnection(openedVoucherConnectionString)

                ' A Nothing transaction runs the close as a single statement of its own.
                Using command As SqlCommand = CreateVoucherStatusCommand(dbcon, Nothing, openedVoucherBranch, openedVoucherName, openedVoucherNumber, openedVoucherPCName, "Close")
                    dbcon.Open()

                    If command.ExecuteNonQuery() > 0 Then
                        SetVoucherRowStatus(openedVoucherRow, "Close", openedVoucherPCName)
                    End If
                End Using
            End Using

            openedVoucherRow = Nothing
            openedVoucherBranch = Nothing
            openedVoucherName = Nothing
            openedVoucherNumber = Nothing
            openedVoucherPCName = Nothing
            openedVoucherConnectionString = Nothing

            Return True
        Catch ex As Exception
            MessageBox.Show("Could not close the voucher. " & ex.Message, "Voucher status", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds a parameterized UPDATE that sets IsOpenVoucher to status and OpenVoucherPCName to
    ''' pcName for one branch, voucher name and invoice number. The open form matches only a row
    ''' whose status is NULL, empty, Close or False, or that is already Open for the same PC. The
    ''' close form matches only a row Open for that PC. E.g. for a row Open on PC-A, an open from
    ''' PC-B updates 0 rows and an open from PC-A updates 1, so the check and the write happen in
    ''' one statement.
    ''' </summary>
    Private Function CreateVoucherStatusCommand(ByVal con As SqlConnection, ByVal transaction As SqlTransaction, ByVal branch As String, ByVal voucherName As String, ByVal voucherNumber As String, ByVal pcName As String, ByVal status As String) As SqlCommand
        Dim query As String = "UPDATE [TransactionSingleTBL] " & "SET [IsOpenVoucher] = @IsOpenVoucher, [OpenVoucherPCName] = @PCName " & "WHERE [MSBranch] = @Branch AND [MSVoucherName] = @VoucherName AND [MSInvNo] = @InvoiceNo "

        If status = "Open" Then
            query &= "AND (ISNULL([IsOpenVoucher], '') IN ('', 'Close', 'False') OR ([IsOpenVoucher] = 'Open' AND [OpenVoucherPCName] = @PCName))"
        Else
            query &= "AND [IsOpenVoucher] = 'Open' AND [OpenVoucherPCName] = @PCName"
        End If

        ' The caller owns the returned command and disposes it through Using.
        Dim command As New SqlCommand(query, con, transaction)
        command.Parameters.AddWithValue("@IsOpenVoucher", status)
        command.Parameters.AddWithValue("@PCName", pcName)
        command.Parameters.AddWithValue("@Branch", branch)
        command.Parameters.AddWithValue("@VoucherName", voucherName)
        command.Parameters.AddWithValue("@InvoiceNo", voucherNumber)
        Return command
    End Function

    Private Sub TrackSavedVoucher(ByVal command As SqlCommand)
        Dim voucherBranch As String = Convert.ToString(command.Parameters("@MMSBranch").Value).Trim()
        Dim voucherName As String = Convert.ToString(command.Parameters("@MMSVoucherName").Value).Trim()
        Dim voucherNumber As String = Convert.ToString(command.Parameters("@MMSInvNo").Value).Trim()
        Dim voucherRow As DataRow = openedVoucherRow

        ' The held row is reused only when its trimmed keys equal the saved voucher's; otherwise a
        ' one-row table with the five status columns supplies a new row.
        If voucherRow Is Nothing OrElse openedVoucherBranch <> voucherBranch OrElse openedVoucherName <> voucherName OrElse openedVoucherNumber <> voucherNumber Then
            Dim voucherTable As New DataTable()

            For Each columnName As String In {"MSBranch", "MSVoucherName", "MSInvNo", "IsOpenVoucher", "OpenVoucherPCName"}
                voucherTable.Columns.Add(columnName, GetType(String))
            Next

            ' Rows.Add attaches the row to the new table, so it is not Detached and
            ' SetVoucherRowStatus will write to it.
            voucherRow = voucherTable.Rows.Add(voucherBranch, voucherName, voucherNumber, "Open", command.Parameters("@OpenVoucherPCName").Value)
        End If

        RememberOpenedVoucher(voucherRow, Convert.ToString(command.Parameters("@OpenVoucherPCName").Value), command.Connection.ConnectionString)
        viewedVoucherNumber = voucherNumber
    End Sub

    ''' <summary>
    ''' Records the row's trimmed keys, PC name and connection string as the held voucher and marks
    ''' the row Open; the trimming matches the trimmed comparisons in UpdateVoucherOpen and
    ''' TrackSavedVoucher.
    ''' </summary>
    Private Sub RememberOpenedVoucher(ByVal row As DataRow, ByVal pcName As String, ByVal connectionString As String)
        openedVoucherBranch = Convert.ToString(row("MSBranch")).Trim()
        openedVoucherName = Convert.ToString(row("MSVoucherName")).Trim()
        openedVoucherNumber = Convert.ToString(row("MSInvNo")).Trim()
        openedVoucherPCName = pcName
        openedVoucherConnectionString = connectionString
        openedVoucherRow = row
        SetVoucherRowStatus(row, "Open", pcName)
    End Sub

    ''' <summary>
    ''' Writes the status and PC name into the row's own columns; rows already deleted or not
    ''' attached to a table are left untouched.
    ''' </summary>
    Private Sub SetVoucherRowStatus(ByVal row As DataRow, ByVal status As String, ByVal pcName As String)
        If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then
            Return
        End If

        row("IsOpenVoucher") = status
        row("OpenVoucherPCName") = pcName
    End Sub

End Class
