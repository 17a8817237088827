' Saves the report template and page size chosen for the voucher type in the grid's current row,
' then shows a ReportViewer preview of that template on a zero-margin custom paper size.
' Button3_Click does this work, and savebttn_Click, each page-size radio handler and the one-shot
' preview timer all lead into it. The size name in PageSizeTemplateComboBox drives its selection
' handler, which fills the width and height boxes in inches; the save scales these to hundredths.
' The other handlers resize panels, toggle the report toolbar, load terms rows, open the settings
' dialogs (some behind an admin check) and filter the grid through the table adapters.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Class InvoiceFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every click tests the row against all 18 voucher types in turn and then rebuilds the
    ''' preview, so one call rewrites at most two files and always refreshes the report.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Requires a current row in the grid; column 1 holds the voucher type, and each type has
        ' its own pair of settings files in the application folder. The names end in .dll but each
        ' file is plain text holding a single line. The types are distinct, so at most one branch
        ' runs, and a type not listed here saves nothing.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            ' Each file name is the voucher type with its spaces removed, followed by Template or
            ' PrintSize, so "Sales Return" gives SalesReturnTemplate.dll and
            ' SalesReturnPrintSize.dll. Adding a type means adding a block whose names follow the
            ' same rule.
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\SalesTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                ' OpenTextFileWriter below is opened in append mode, so deleting the file first
                ' keeps it at exactly one line; without the delete, every save would add another
                ' line.
                System.IO.File.Delete(MyFile)
            End If
            ' The writer is closed before the second file is handled; closing flushes the line to
            ' disk and releases the file, so the delete on the next save can remove it.
            Dim oWrite As System.IO.StreamWriter
            ' In append mode the file is created if it is missing.
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            ' ComboBox2.Text is stored exactly as selected or typed, with no check that a matching
            ' .rdlc exists; the same text chooses the report file further down.
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            ' The page-size name is saved alongside the template, under the same voucher-type
            ' prefix.
            Dim MyFile2 As String = MyFolder2 & "\SalesPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            ' The stored value is a size name such as A4 or ThermalRoll, not the inch values,
            ' because the width and height boxes are not written to any file here.
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' A Proforma Invoice row keeps its own template and size apart from Sales, so the two can
        ' print differently.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\ProformaInvoiceTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\ProformaInvoicePrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' Each test compares the whole string, so a "Sales Return" row does not match the "Sales"
        ' test above and gets only its own files.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\SalesReturnTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\SalesReturnPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' "Purchase" needs a whole-string match in the same way, so Purchase Return and Purchase
        ' Order rows fall to their own blocks.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\PurchaseTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\PurchasePrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\PurchaseReturnTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\PurchaseReturnPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\StockTransferTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\StockTransferPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\QuotationTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\QuotationPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' Delivery Note and Receipt Note below are stored separately, each under its own name
        ' prefix.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\DeliveryNoteTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\DeliveryNotePrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\ReceiptNoteTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\ReceiptNotePrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\JobCardTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\JobCardPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' Sales Order and Purchase Order rows each get their own pair of files, apart from Sales
        ' and Purchase.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\SalesOrderTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\SalesOrderPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\PurchaseOrderTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\PurchaseOrderPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\OpeningStockTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\OpeningStockPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' The IN and OUT stock adjustments are separate types, so their templates and sizes can
        ' differ.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\StockAdjustmentINTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\StockAdjustmentINPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\StockAdjustmentOUTTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\StockAdjustmentOUTPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\ProductionTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\ProductionPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\LocationTransferTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\LocationTransferPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' Physical Stock is the last type tested; after it, the preview code runs for whatever
        ' type the row holds.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
            Dim MyFolder As String = My.Application.Info.DirectoryPath
            Dim MyFile As String = MyFolder & "\PhysicalStockTemplate.dll"
            If System.IO.File.Exists(MyFile) = True Then
                System.IO.File.Delete(MyFile)
            End If
            Dim oWrite As System.IO.StreamWriter
            oWrite = My.Computer.FileSystem.OpenTextFileWriter(MyFile, True)
            oWrite.WriteLine(ComboBox2.Text)
            oWrite.Close()

            Dim MyFolder2 As String = My.Application.Info.DirectoryPath
            Dim MyFile2 As String = MyFolder2 & "\PhysicalStockPrintSize.dll"
            If System.IO.File.Exists(MyFile2) = True Then
                System.IO.File.Delete(MyFile2)
            End If
            Dim oWrite2 As System.IO.StreamWriter
            oWrite2 = My.Computer.FileSystem.OpenTextFileWriter(MyFile2, True)
            oWrite2.WriteLine(PageSizeTemplateComboBox.Text)
            oWrite2.Close()
        End If

        ' PaperSize takes hundredths of an inch and the text boxes hold inches, so both are scaled
        ' by 100: A4 at 8.27 by 11.69 gives 827 by 1169. Val reads only a leading number, so empty
        ' or non-numeric text gives 0. This part runs for every voucher type, even when no
        ' settings file was written above.
        Dim x As String = Val(PrintWidthTextBox.Text) * 100
        ' x and y hold the scaled number as text, and the PaperSize constructor below takes whole
        ' numbers, so each is converted back to Integer when passed; Letter's 8.5 by 11 becomes
        ' 850 by 1100.
        Dim y As String = Val(PrintHeightTextBox.Text) * 100
        ' A new PageSettings object is built on every save instead of changing one kept from a
        ' previous preview.
        Dim rptPageSetting As New System.Drawing.Printing.PageSettings

        ' All four margins are zero, so the paper size alone bounds the layout.
        rptPageSetting.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        ' Every size, A4 included, is given the paper name "Custom"; only the width and height
        ' tell them apart.
        rptPageSetting.PaperSize = New System.Drawing.Printing.PaperSize("Custom", x, y)
        ' Page settings are applied before RefreshReport so the preview is laid out on this paper
        ' size.
        ReportViewer3.SetPageSettings(rptPageSetting)

        ReportViewer3.Visible = True
        ' ComboBox2's text must match an .rdlc file name in Templates\Invoices exactly.
        ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
        ReportViewer3.RefreshReport()

        ' Print layout view is set after the refresh so the preview shows pages at the chosen
        ' size.
        ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
        ' Enabling ViewReport also allows the F6 shortcut in InvoiceFrm_KeyDown.
        ViewReport.Enabled = True


    End Sub

    Private Sub savebttn_Click(sender As Object, e As EventArgs) Handles savebttn.Click
        ' The radio handlers and the preview timer all save through here, so changes to
        ' Button3_Click affect every one of them.
        Button3_Click(sender, e)
    End Sub
    Private Sub PageSize_CheckedChanged(sender As Object, e As EventArgs) Handles PageSize.CheckedChanged
        ' Panel3 is never hidden, only shrunk to a 5-pixel strip, and each preset radio handler
        ' clears PageSize, which collapses it.
        If PageSize.Checked = True Then
            Panel3.Height = 150
        Else
            Panel3.Height = 5
        End If

    End Sub

    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs) Handles PrintTools.CheckedChanged
        ' The toolbar follows the checkbox directly, so unchecking also hides the viewer's own
        ' print and export buttons.
        If PrintTools.Checked = True Then
            ReportViewer3.ShowToolBar = True
        Else
            ReportViewer3.ShowToolBar = False
        End If
    End Sub

    Private Sub tancchk_CheckedChanged(sender As Object, e As EventArgs) Handles tancchk.CheckedChanged
        If tancchk.Checked = True Then
            Panel4.Visible = True
            ' The adapter takes the connection string from the main form each time, before it
            ' fills, so the terms list is read from the current database. Each new check reloads
            ' the list.
            Me.CusTAndCTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
        Else
            ' Unchecking only hides Panel4; rows already loaded stay in the dataset until the next
            ' check fills it again.
            Panel4.Visible = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The terms form is shown before this form closes, with the main form as its MDI parent.
        TearmsAndConditionsCustomFrm.MdiParent = MdiMainFrm
        ' Show is not modal, so Me.Close on the next line runs at once while the terms form stays
        ' open.
        TearmsAndConditionsCustomFrm.Show()
        Me.Close()
        ' Me.Close does not end this method, so this still runs afterwards. ClearAllPools empties
        ' every SqlClient connection pool in the process, not only this form's.
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub InvoiceFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' F6 opens the report view only after a save has enabled ViewReport.
        If e.KeyCode = Keys.F6 And ViewReport.Enabled = True Then
            Call ViewReport_Click(sender, e)
        End If
        ' Escape is handled whether or not ViewReport is enabled, and goes to Button4_Click.
        If e.KeyCode = Keys.Escape Then
            Call Button4_Click(sender, e)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Access depends on the exact text "Admin" in the main form's role label; any other value,
        ' including a different letter case, is refused.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' ShowDialog is modal, so this handler waits here until the settings dialog is closed.
            TransactionsPrintSettings.ShowDialog()
        Else
            MsgBox("Admin Only")
        End If

    End Sub

    Private Sub previewtimer_Tick(sender As Object, e As EventArgs) Handles previewtimer.Tick
        ' The first save writes the files and preview from whatever size name the combo box held
        ' when the timer fired.
        Call Button3_Click(sender, e)
        ' ViewReport is switched off here, but the final save below calls Button3_Click again,
        ' which switches it back on before the tick ends.
        ViewReport.Enabled = False
        ' At most one of these tests matches. Setting an unchecked radio raises its CheckedChanged
        ' handler, which saves once more, while a radio that is already checked raises nothing. A
        ' name with no radio here, such as A5 Vertical, leaves the radios unchanged.
        If PageSizeTemplateComboBox.Text = "A4" Then A4Radio.Checked = True
        If PageSizeTemplateComboBox.Text = "Letter" Then LetterRadio.Checked = True
        If PageSizeTemplateComboBox.Text = "A5" Then A5Btn.Checked = True
        If PageSizeTemplateComboBox.Text = "A5 Letter" Then A5Letter.Checked = True
        If PageSizeTemplateComboBox.Text = "ThermalRoll" Then Roll.Checked = True
        If PageSizeTemplateComboBox.Text = "Custom" Then Custom.Checked = True
        ' Saves once more after the radio state matches the page size, so the files and preview
        ' reflect it.
        savebttn_Click(sender, e)
        ' The timer is stopped only after both saves and the radio sync have finished, so every
        ' enabling gives a single pass.
        previewtimer.Enabled = False
    End Sub

    Private Sub ReportViewer3_Load_2(sender As Object, e As EventArgs) Handles ReportViewer3.Load

    End Sub

    Private Sub PageSizeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSizeSettingsToolStripMenuItem.Click
        ' Page-size settings open without an admin check, unlike the contents editor.
        INVPrintSettingsFrm.ShowDialog()

    End Sub

    Private Sub EditContentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditContentsToolStripMenuItem.Click
        ' The same admin rule as Button1_Click.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            TransactionsPrintSettings.ShowDialog()
        Else
            MsgBox("Admin Only")
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is unchecked as well as checked, and Checked is not
    ''' tested here. Switching radios can therefore save twice, and whichever handler runs last sets
    ''' the stored size.
    ''' </summary>
    Private Sub A4Radio_CheckedChanged(sender As Object, e As EventArgs) Handles A4Radio.CheckedChanged
        ' Clearing PageSize raises PageSize_CheckedChanged only when it was set, and that
        ' collapses Panel3.
        PageSize.Checked = False
        ' If "A4" matches an item in the list, setting Text selects it, and
        ' PageSizeTemplateComboBox_SelectedIndexChanged fills 8.27 by 11.69 before the save reads
        ' the boxes.
        PageSizeTemplateComboBox.Text = "A4"
        savebttn_Click(sender, e)
    End Sub

    Private Sub LetterRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LetterRadio.CheckedChanged
        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "Letter"
        savebttn_Click(sender, e)
    End Sub

    Private Sub A5Btn_CheckedChanged(sender As Object, e As EventArgs) Handles A5Btn.CheckedChanged
        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "A5"
        savebttn_Click(sender, e)
    End Sub

    Private Sub A5Letter_CheckedChanged(sender As Object, e As EventArgs) Handles A5Letter.CheckedChanged
        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "A5 Letter"
        savebttn_Click(sender, e)
    End Sub

    Private Sub Roll_CheckedChanged(sender As Object, e As EventArgs) Handles Roll.CheckedChanged
        PageSize.Checked = False
        ' The stored name is ThermalRoll, with no space, which matches both the selection
        ' handler's test and the preview timer's test.
        PageSizeTemplateComboBox.Text = "ThermalRoll"
        savebttn_Click(sender, e)
    End Sub

    Private Sub Custom_CheckedChanged(sender As Object, e As EventArgs) Handles Custom.CheckedChanged
        ' Only Custom sets PageSize on; PageSize_CheckedChanged uses this flag to open Panel3 to
        ' 150 so width and height can be edited, and closes it to 5 otherwise.
        PageSize.Checked = True
        PageSizeTemplateComboBox.Text = "Custom"
        savebttn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Widths and heights are in inches, width first. A5 here is landscape at 8.27 by 5.83, and A5
    ''' Vertical is the same sheet turned upright. ThermalRoll is 3 wide by 11 high.
    ''' </summary>
    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        ' Each test compares the whole text, so at most one block applies; ThermalRoll gives 3 by
        ' 11, which Button3_Click turns into 300 by 1100. A name not listed here leaves both boxes
        ' unchanged.
        If PageSizeTemplateComboBox.Text = "A4" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"
        End If
        If PageSizeTemplateComboBox.Text = "Letter" Then
            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"
        End If
        If PageSizeTemplateComboBox.Text = "A5" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"
        End If
        If PageSizeTemplateComboBox.Text = "A5 Vertical" Then
            PrintWidthTextBox.Text = "5.83"
            PrintHeightTextBox.Text = "8.27"
        End If
        ' A5 Letter keeps A5's 8.27 width, but its height is 5.5, half of Letter's 11.
        If PageSizeTemplateComboBox.Text = "A5 Letter" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.5"
        End If
        If PageSizeTemplateComboBox.Text = "ThermalRoll" Then
            PrintWidthTextBox.Text = "3"
            PrintHeightTextBox.Text = "11"
        End If
        ' Custom leaves the text boxes as they are, so whatever width and height were typed in
        ' stay in use.
        If PageSizeTemplateComboBox.Text = "Custom" Then
        End If
    End Sub

    ''' <summary>
    ''' After this fill, the grid's current row comes from the filtered rows, and Button3_Click
    ''' reads that row's column 1 to choose which files to write.
    ''' </summary>
    Private Sub FillByVoucherNameVoucherBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVoucherNameVoucherBranchToolStripButton.Click
        Try
            ' The grid is filled by the voucher name and branch typed in the tool strip. A failure
            ' is only shown as a message; nothing else is done.
            Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranch(Me.DordaFenDBDataSet.VoucherSettingTBL, VoucherNameToolStripTextBox.Text, VoucherBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only the company rows are refiltered here; the voucher grid that Button3_Click reads is left
    ''' as it is.
    ''' </summary>
    Private Sub FillByBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchToolStripButton.Click
        Try
            ' The company rows are filled by the branch text, with failures shown as a message in
            ' the same way.
            Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, ComBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
