' Previews a report template in ReportViewer3 and, when the design-mode box on MainTransaction2 is
' ticked, stores that template and its print options for one voucher type as small one-line text
' files in the application folder. The click reads ComboBox2 for the template name. It reads the
' text in column 1 of the grid's current row to pick one of eighteen voucher blocks, and four more
' controls give the page size, two printer names and the second-copy flag. The matching block
' deletes and rewrites its five files in a fixed order: template, page size, printer 1, printer 2,
' flag. Those files are the shared state this handler replaces. Last, the width and height boxes
' become a custom PaperSize, which is applied to the viewer before it refreshes in print layout.
Partial Public Class InvoiceQPFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the chosen template in ReportViewer3. When design mode is on, it also saves five
    ''' settings for the voucher type in the selected grid row: the template, the page size, the two
    ''' default printers and the second-copy flag. After that it applies the custom page size to the
    ''' preview.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' An empty template name skips the report path and all saving. The page-size steps at the
        ' end of the method still run.
        If ComboBox2.Text <> "" Then


            ' ReportViewer3 is shown only on this branch, so a click with an empty template name
            ' never changes its visibility. The refresh at the end still runs against whatever
            ' report path the viewer already had. Nothing is drawn at this point. The new template
            ' is rendered only when RefreshReport is called after the custom page settings, so the
            ' first view already uses the chosen width and height.
            ReportViewer3.Visible = True
            ' ComboBox2.Text must be the bare file name without ".rdlc",
            ' because the same text is saved as the template setting.
            ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"

            ' Settings are written only while the design-mode box on MainTransaction2 is ticked.
            ' Otherwise the click only previews.
            If MainTransaction2.DesignModeChk.Checked = True Then
                ' Each voucher type is matched on the exact text in column 1 of the current row,
                ' so a current row must exist. The blocks are separate Ifs, so only the block
                ' whose name matches writes anything, and an unlisted name saves nothing. File
                ' names are "2", then the voucher name with spaces removed, then a suffix:
                ' "Template", "PrintSize", "_AutoPrinter1Template", "_AutoPrinter2Template" or
                ' "_AutoPrintSecondEnable". A new voucher type needs a block that keeps this
                ' pattern.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
                    ' At most one voucher block runs per click. The current row's column-1 text
                    ' can equal only one of the eighteen literals tested in turn, so a single
                    ' design-mode click rewrites at most five files, all for one voucher type.
                    ' WriteData and the other locals are declared inside the If body, which gives
                    ' each block its own copies and lets later blocks reuse the same names without
                    ' a clash.
                    Dim WriteData As String
                    ' Despite the .dll extension, this is a plain text file holding one line, the
                    ' template name.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2SalesTemplate.dll"
                    ' File.Exists returns False for a path that is not there. On the first save
                    ' for a voucher type the delete is therefore skipped, and the writer below
                    ' creates the file from nothing. On every later save the old file is removed
                    ' first, so the new file never contains anything from an earlier save.
                    If System.IO.File.Exists(FileName) = True Then
                        ' The writer below opens in append mode, so this delete is what keeps the
                        ' file to a single line. Without it, every save would add another line
                        ' after the old ones.
                        System.IO.File.Delete(FileName)
                    End If
                    ' Each of the five files gets its own writer variable, fsdk through fsdk5.
                    ' Every writer is opened and closed before the next one is declared, so no two
                    ' settings files are open at the same time.
                    Dim fsdk As System.IO.StreamWriter
                    ' The True argument opens the file in append mode. The file was just removed
                    ' above, so append mode finds nothing and creates an empty file, and the net
                    ' effect equals an overwrite. No encoding is passed, so My.Computer.FileSystem
                    ' writes the text as UTF-8. If the application folder cannot be written to,
                    ' this call throws, and the handler ends before the page-size code runs.
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    ' The saved text is exactly the name used to build the report path. A template
                    ' called InvoiceA4 is previewed from Templates\Invoices\InvoiceA4.rdlc and
                    ' stored as InvoiceA4. Nothing checks that the .rdlc file exists before
                    ' saving, so a name typed into ComboBox2 with no matching file is still
                    ' written.
                    WriteData = ComboBox2.Text
                    ' WriteLine adds a line break after the value, so the file holds the text
                    ' followed by a newline.
                    fsdk.WriteLine(WriteData)
                    ' Close flushes the buffered line and releases the file handle. Only after
                    ' this is the text sure to be on disk.
                    fsdk.Close()

                    ' Files are replaced one at a time with no rollback. If a later delete or
                    ' write throws, files already written keep the new values and the rest keep
                    ' the old ones. A file deleted just before a failed open is left missing.
                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2SalesPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        ' File.Delete throws an IOException if another program holds the file
                        ' open. The exception ends the handler at this step, so the template file
                        ' already holds the new name while the page-size file and the three after
                        ' it keep their old contents.
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    ' Worked trace: with A4 showing in PageSizeTemplateComboBox, the old
                    ' 2SalesPrintSize.dll is removed above and a new empty file is created here.
                    ' After the WriteLine below, it holds A4 and a line break, whatever it held
                    ' before.
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    ' The page-size choice is saved as the combo text. It is separate from the
                    ' width and height boxes used for the preview at the end.
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    ' First default printer for Sales, saved by name.
                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2Sales_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        ' File.Delete throws UnauthorizedAccessException when the existing file is
                        ' marked read-only. A read-only printer file therefore stops the save
                        ' here, after the template and page-size files have already been replaced.
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    ' An empty printer box still creates the file, holding an empty line, rather
                    ' than removing the setting.
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    ' The printer name is stored as the combo's text, so a name typed by hand is
                    ' kept exactly as typed, spaces included. Nothing here checks it against the
                    ' printers installed on the machine, so a saved name can refer to a printer
                    ' that is not present.
                    fsdk3.Close()

                    ' Second default printer for Sales. It is stored in its own file, so the two
                    ' printers can be changed independently.
                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2Sales_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    ' The second printer uses the same delete-then-append steps as the first. A
                    ' failure opening 2Sales_AutoPrinter1Template.dll never reaches this step, so
                    ' the second printer file can only change after the first has been written.
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    ' The same empty-box rule as the first printer applies: the file is written
                    ' even when no printer is chosen.
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    ' At this point four of the five Sales files hold this click's values. The
                    ' flag file below is written last, so an error before it leaves the previous
                    ' Enable or Disable in place.
                    fsdk4.Close()



                    ' Both branches write the same file. After a save it always exists and holds
                    ' either "Enable" or "Disable", never an empty line.
                    If SecondPrintChk.Checked = True Then
                        ' Both branches build the same path, 2Sales_AutoPrintSecondEnable.dll, and
                        ' only the word written differs. The name is declared separately in each
                        ' branch because each Then and Else body is its own scope in VB.
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Sales_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        ' The value is a fixed word, not the check box caption, so the file holds
                        ' Enable whatever text SecondPrintChk displays. Example: a ticked box on
                        ' one save and an unticked box on the next leave the file holding only
                        ' Disable, since the old file is deleted each time.
                        WriteData = "Enable"
                        ' WriteLine ends the word with the writer's default line break, which on
                        ' Windows is a carriage return and line feed. So the file holds the six
                        ' letters of Enable followed by those two characters.
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Sales_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        ' This branch runs whenever SecondPrintChk.Checked is False. The literal
                        ' is capitalised exactly as written, so any comparison against the file's
                        ' content must use the same spelling.
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If

                ' "Sales Return" saves to files starting "2SalesReturn". The space in the grid
                ' text is dropped in the file names, and the exact match keeps this block from
                ' firing for "Sales".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                    ' A Sales Return row runs the same five steps as Sales, in the same order. The
                    ' five names are 2SalesReturnTemplate.dll, 2SalesReturnPrintSize.dll,
                    ' 2SalesReturn_AutoPrinter1Template.dll, 2SalesReturn_AutoPrinter2Template.dll
                    ' and 2SalesReturn_AutoPrintSecondEnable.dll, each built from
                    ' My.Application.Info.DirectoryPath plus a backslash.
                    Dim WriteData As String
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2SalesReturnTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    ' The template text is not filtered by voucher type. Whatever ComboBox2 shows
                    ' is saved for Sales Return, so a template chosen while a Sales row was
                    ' selected can be saved here simply by moving to a Sales Return row and
                    ' clicking again.
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    ' The suffixes are not spelled uniformly. Template and PrintSize follow the
                    ' voucher name directly, while the printer and flag suffixes start with an
                    ' underscore. A new or renamed block has to copy these spellings letter for
                    ' letter, for example 2SalesReturnPrintSize.dll but
                    ' 2SalesReturn_AutoPrinter1Template.dll.
                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2SalesReturnPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2SalesReturn_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    ' Even when both printer combos show the same name, the two printer files are
                    ' still written separately, so both can end up holding one printer.
                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2SalesReturn_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    ' Second-copy flag for Sales Return, following the same Enable/Disable rule as
                    ' Sales.
                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2SalesReturn_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        ' The Else branch differs from the Then branch only in the word it writes.
                        ' Because both paths delete and recreate the same file, a save with either
                        ' state fully replaces the result of a save with the other.
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2SalesReturn_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If
                End If

                ' "Purchase" saves to files starting "2Purchase". Because the match is on the
                ' whole text, "Purchase Return" and "Purchase Order" rows do not enter this block.
                ' The suffixes keep "2PurchaseTemplate.dll" apart from
                ' "2PurchaseReturnTemplate.dll".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
                    Dim WriteData As String
                    ' Only the row text chooses this block, and the values come from the same form
                    ' controls every block reads. Example: choose a Purchase row and click, then
                    ' choose a Purchase Return row and click again. Unless a control changed in
                    ' between, both voucher types' files receive identical template, size, printer
                    ' and flag values.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2PurchaseTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    ' By the time this line runs, the preview above has already been pointed at
                    ' this same template. What is saved for Purchase therefore matches what was
                    ' just loaded into ReportViewer3, though it is not yet rendered.
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2PurchasePrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    ' Example: with A5 in the page-size combo, 2PurchasePrintSize.dll is recreated
                    ' holding A5 and a line break. Append mode runs on a freshly deleted file, so
                    ' a second save with A4 yields only A4, never A5 followed by A4.
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2Purchase_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2Purchase_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()



                    ' The four files above take their contents from free text. This file's content
                    ' is one of two fixed words, so it is the only one of the five with a known
                    ' set of possible values.
                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Purchase_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Purchase_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If

                ' "Purchase Return" saves to files starting "2PurchaseReturn".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    Dim WriteData As String
                    ' DirectoryPath is the running application's folder without a trailing
                    ' separator, which is why every literal starts with a backslash. For an
                    ' application folder D the file is D\2PurchaseReturnTemplate.dll, next to the
                    ' program's own files.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2PurchaseReturnTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2PurchaseReturnPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    ' Printer 1 for Purchase Return is stored in
                    ' 2PurchaseReturn_AutoPrinter1Template.dll, which differs from the Purchase
                    ' file only by the word Return. A row reading Purchase never reaches this
                    ' block, so the two voucher types keep separate printer choices.
                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2PurchaseReturn_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    ' Nothing compares the two printer combos. The same printer can be saved as
                    ' both printer 1 and printer 2, and each file is replaced on its own.
                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2PurchaseReturn_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    ' Second-copy flag for Purchase Return. Either branch leaves the file in place
                    ' with one line.
                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PurchaseReturn_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PurchaseReturn_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If

                ' "Stock Transfer" saves to files starting "2StockTransfer". This is distinct from
                ' the "Location Transfer" block further down.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                    Dim WriteData As String
                    ' For a Stock Transfer row the prefix is 2StockTransfer. The five files are
                    ' 2StockTransferTemplate.dll, 2StockTransferPrintSize.dll,
                    ' 2StockTransfer_AutoPrinter1Template.dll,
                    ' 2StockTransfer_AutoPrinter2Template.dll and
                    ' 2StockTransfer_AutoPrintSecondEnable.dll.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2StockTransferTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2StockTransferPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    ' An empty page-size combo is saved as an empty line rather than skipped, the
                    ' same rule the printer files follow, so the file always exists after a Stock
                    ' Transfer save.
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2StockTransfer_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2StockTransfer_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockTransfer_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockTransfer_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Quotation" saves to files starting "2Quotation".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
                    Dim WriteData As String
                    ' With a Quotation row the template name goes to 2QuotationTemplate.dll. If
                    ' ComboBox2 held Quote1, the preview loads Templates\Invoices\Quote1.rdlc and
                    ' the file holds Quote1 plus a line break, so both refer to the same template
                    ' by one name.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2QuotationTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2QuotationPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2Quotation_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    ' Quotation keeps its own two printer files. Setting printers while a
                    ' Quotation row is selected changes nothing stored for Sales or any other
                    ' voucher type.
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2Quotation_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Quotation_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Quotation_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If

                ' "Delivery Note" saves to files starting "2DeliveryNote".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
                    Dim WriteData As String
                    ' The grid text Delivery Note contains a space, but the prefix here is
                    ' 2DeliveryNote. The prefix is a hand-written literal, not derived from the
                    ' cell. If the grid text is ever renamed, the comparison and all five names in
                    ' this block must be changed together.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2DeliveryNoteTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2DeliveryNotePrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2DeliveryNote_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2DeliveryNote_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2DeliveryNote_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2DeliveryNote_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If


                End If


                ' "Receipt Note" saves to files starting "2ReceiptNote".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
                    Dim WriteData As String
                    ' The row text Receipt Note selects this block. The prefix 2ReceiptNote is
                    ' written out in full in each of the five paths, including both copies of the
                    ' flag path in the Then and Else branches, so a rename touches six literals
                    ' here.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2ReceiptNoteTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2ReceiptNotePrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2ReceiptNote_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2ReceiptNote_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2ReceiptNote_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2ReceiptNote_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Job Card" saves to files starting "2JobCard".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
                    Dim WriteData As String
                    ' Job Card's files are 2JobCardTemplate.dll, 2JobCardPrintSize.dll,
                    ' 2JobCard_AutoPrinter1Template.dll, 2JobCard_AutoPrinter2Template.dll and
                    ' 2JobCard_AutoPrintSecondEnable.dll, replaced in that order.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2JobCardTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2JobCardPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2JobCard_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2JobCard_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()

                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2JobCard_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2JobCard_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Sales Order" saves to files starting "2SalesOrder". The exact match keeps it
                ' apart from the "Sales" block.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    Dim WriteData As String
                    ' Files here start with 2SalesOrder, which also begins with the Sales prefix.
                    ' The names stay apart because each is a full literal: 2SalesTemplate.dll and
                    ' 2SalesOrderTemplate.dll are different files, and neither block touches the
                    ' other's.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2SalesOrderTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2SalesOrderPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2SalesOrder_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2SalesOrder_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2SalesOrder_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2SalesOrder_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Purchase Order" saves to files starting "2PurchaseOrder".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                    Dim WriteData As String
                    ' Purchase Order uses the prefix 2PurchaseOrder. Its names begin with another
                    ' voucher's prefix, 2Purchase, yet 2PurchaseTemplate.dll and
                    ' 2PurchaseOrderTemplate.dll never overlap because every name is written out
                    ' in full.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2PurchaseOrderTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2PurchaseOrderPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2PurchaseOrder_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2PurchaseOrder_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PurchaseOrder_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PurchaseOrder_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Opening Stock" saves to files starting "2OpeningStock".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
                    Dim WriteData As String
                    ' An Opening Stock row writes 2OpeningStockTemplate.dll first. The cell is
                    ' compared again in every block before and after this one, but once one block
                    ' has matched, every other comparison fails, so the other blocks write
                    ' nothing.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2OpeningStockTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2OpeningStockPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2OpeningStock_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2OpeningStock_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2OpeningStock_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2OpeningStock_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Stock Adjustment IN" saves to files starting "2StockAdjustmentIN". The
                ' upper-case IN must match the grid text, since the comparison is on exact text.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
                    Dim WriteData As String
                    ' The file names keep IN in capitals, as in 2StockAdjustmentINTemplate.dll.
                    ' Windows file names ignore case, so these files stay apart from the OUT
                    ' block's files only because the letters IN and OUT differ, not because of
                    ' their case.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentINTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentINPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentIN_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentIN_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentIN_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentIN_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If

                ' "Stock Adjustment OUT" saves to files starting "2StockAdjustmentOUT". Its files
                ' share the "2StockAdjustment" start with the IN block and differ only in OUT.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
                    Dim WriteData As String
                    ' The OUT block's names, such as 2StockAdjustmentOUTPrintSize.dll, are one
                    ' letter longer than the IN block's. That extra letter keeps the two sets of
                    ' five files distinct in the same folder.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUTTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUTPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUT_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUT_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUT_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2StockAdjustmentOUT_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Production" saves to files starting "2Production".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                    Dim WriteData As String
                    ' Production uses the prefix 2Production for all five files. Its template,
                    ' size, printers and flag are saved independently of every stock voucher type,
                    ' even though the same form controls supply the values.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2ProductionTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2ProductionPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2Production_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2Production_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Production_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2Production_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Location Transfer" saves to files starting "2LocationTransfer".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                    Dim WriteData As String
                    ' Location Transfer's files start with 2LocationTransfer and share no prefix
                    ' with 2StockTransfer, so saving one transfer type never replaces the other's
                    ' files.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2LocationTransferTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2LocationTransferPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2LocationTransfer_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2LocationTransfer_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2LocationTransfer_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2LocationTransfer_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Physical Stock" saves to files starting "2PhysicalStock".
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                    Dim WriteData As String
                    ' Physical Stock writes 2PhysicalStockTemplate.dll and its four sibling files,
                    ' always in the order template, page size, printer 1, printer 2, flag.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2PhysicalStockTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2PhysicalStockPrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2PhysicalStock_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2PhysicalStock_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()


                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PhysicalStock_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2PhysicalStock_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If

                End If


                ' "Proforma Invoice" saves to files starting "2ProformaInvoice". This is the last
                ' voucher block before the page-size code.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
                    Dim WriteData As String
                    ' Proforma Invoice writes to 2ProformaInvoiceTemplate.dll and its siblings.
                    ' After this block the design-mode branch ends, and control falls through to
                    ' the page-size code whether or not any block matched.
                    Dim FileName As String = My.Application.Info.DirectoryPath & "\2ProformaInvoiceTemplate.dll"
                    If System.IO.File.Exists(FileName) = True Then
                        System.IO.File.Delete(FileName)
                    End If
                    Dim fsdk As System.IO.StreamWriter
                    fsdk = My.Computer.FileSystem.OpenTextFileWriter(FileName, True)
                    WriteData = ComboBox2.Text
                    fsdk.WriteLine(WriteData)
                    fsdk.Close()

                    Dim FileName2 As String = My.Application.Info.DirectoryPath & "\2ProformaInvoicePrintSize.dll"
                    If System.IO.File.Exists(FileName2) = True Then
                        System.IO.File.Delete(FileName2)
                    End If
                    Dim fsdk2 As System.IO.StreamWriter
                    fsdk2 = My.Computer.FileSystem.OpenTextFileWriter(FileName2, True)
                    WriteData = PageSizeTemplateComboBox.Text
                    fsdk2.WriteLine(WriteData)
                    fsdk2.Close()


                    Dim FileName3 As String = My.Application.Info.DirectoryPath & "\2ProformaInvoice_AutoPrinter1Template.dll"
                    If System.IO.File.Exists(FileName3) = True Then
                        System.IO.File.Delete(FileName3)
                    End If
                    Dim fsdk3 As System.IO.StreamWriter
                    fsdk3 = My.Computer.FileSystem.OpenTextFileWriter(FileName3, True)
                    WriteData = DefaultPrinterComboBox.Text
                    fsdk3.WriteLine(WriteData)
                    fsdk3.Close()

                    Dim FileName4 As String = My.Application.Info.DirectoryPath & "\2ProformaInvoice_AutoPrinter2Template.dll"
                    If System.IO.File.Exists(FileName4) = True Then
                        System.IO.File.Delete(FileName4)
                    End If
                    Dim fsdk4 As System.IO.StreamWriter
                    fsdk4 = My.Computer.FileSystem.OpenTextFileWriter(FileName4, True)
                    WriteData = DefaultPrinter2ComboBox.Text
                    fsdk4.WriteLine(WriteData)
                    fsdk4.Close()

                    ' The flag is the fifth and last file for Proforma Invoice. When this If
                    ' finishes, all five of its files hold values from this click.
                    If SecondPrintChk.Checked = True Then
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2ProformaInvoice_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Enable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    Else
                        Dim FileName5 As String = My.Application.Info.DirectoryPath & "\2ProformaInvoice_AutoPrintSecondEnable.dll"
                        If System.IO.File.Exists(FileName5) = True Then
                            System.IO.File.Delete(FileName5)
                        End If
                        Dim fsdk5 As System.IO.StreamWriter
                        fsdk5 = My.Computer.FileSystem.OpenTextFileWriter(FileName5, True)
                        WriteData = "Disable"
                        fsdk5.WriteLine(WriteData)
                        fsdk5.Close()
                    End If
                End If


            End If

        End If


        ' These are declared as String, so the numbers below are held as text. They are converted
        ' back to Integer when the PaperSize is built, which relies on implicit conversion being
        ' allowed.
        Dim PageWidth, PageHeight As String
        ' PaperSize works in hundredths of an inch, so the box holds inches: 2.5 becomes 250 and 4
        ' becomes 400. Val reads leading digits with a period as the decimal separator, whatever
        ' the culture. It gives 0 for empty or non-numeric text, and "8,5" reads as 8, which gives
        ' 800.
        PageWidth = Val(PrintWidthTextBox.Text) * 100
        ' Height uses the same conversion, so 11 becomes 1100.
        PageHeight = Val(PrintHeightTextBox.Text) * 100
        ' A fresh PageSettings object is built on each click, so nothing from an earlier click
        ' carries over. Only the margins and paper size are set below, and every other setting,
        ' such as orientation, keeps the default the object starts with. Example: boxes reading
        ' 8.5 and 11 give PageWidth "850" and PageHeight "1100", which become an 850 by 1100
        ' custom size. Empty boxes pass 0 straight through as the width or height.
        Dim pg = New System.Drawing.Printing.PageSettings

        ' Zero on all four sides makes the whole custom page printable area in the preview.
        Dim BarcodeMargin As Integer = 0
        ' Margins takes left, right, top and bottom in that order, in hundredths of an inch like
        ' the paper size. Zero margins on an 850 by 1100 page leave the full 850 by 1100 for the
        ' report. Half a hundredth rounds to the even number when the text becomes an Integer:
        ' 8.125 gives 812.5, stored as 812, while 8.375 gives 837.5, stored as 838. A width above
        ' about 21474836 inches overflows Integer and throws.
        pg.Margins = New System.Drawing.Printing.Margins(BarcodeMargin, BarcodeMargin, BarcodeMargin, BarcodeMargin)
        ' Naming the size and giving explicit width and height makes a custom size, not one picked
        ' from a printer's paper list. A value with a fraction of a hundredth is rounded when the
        ' text becomes an Integer.
        pg.PaperSize = New System.Drawing.Printing.PaperSize("Custom", PageWidth, PageHeight)
        ' The page settings are applied before the refresh so that the render uses this page size.
        ReportViewer3.SetPageSettings(pg)

        ' This runs even when design mode is off and nothing was saved, so the preview always
        ' reflects the current width and height boxes. If no template was chosen, the report path
        ' is whatever was set earlier.
        ReportViewer3.RefreshReport()

        ' Print layout shows each page at the custom size with its edges, instead of the
        ' continuous on-screen view.
        Me.ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

    End Sub
End Class
