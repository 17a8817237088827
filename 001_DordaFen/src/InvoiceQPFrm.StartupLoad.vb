' Loads in a single timer tick everything needed to print one voucher, then switches that timer
' off. It fills the voucher setting, company, ledger, line-item, single-row and tax tables from
' the database named by the main window, then narrows them with filter strings built from the
' voucher name, number and branch. It rebuilds the template list from disk and both printer lists
' from the installed printers. One of eighteen blocks, chosen by the text in the current
' VoucherSetting row, copies up to five one-line settings files into those controls. After that it
' calls Button3_Click, sets the page-size radios from the restored text and starts two other
' timers. The steps pass data to each other only through control text and checked states, so each
' step reads what the one before it wrote.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Security.Cryptography

Partial Public Class InvoiceQPFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as a one-shot loader. Timer1 is switched off at the end of this handler, so on the
    ''' first tick that completes it loads the voucher data, rebuilds the template and printer
    ''' lists, and applies the saved settings for the voucher type. The order matters. Data and
    ''' filters come first, then the lists. Next comes the VoucherSetting row that decides which
    ''' settings files are read. Last are the page-size radios, which depend on the restored text.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The refresh button is disabled for the whole load; nothing in this handler turns it back
        ' on.
        RefreshPrintBtn.Enabled = False
        ' Each adapter takes its connection string from MdiMainFrm.DTConText right before its
        ' Fill. The dialog therefore reads whichever database the main window points at when the
        ' tick fires.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Fill takes no arguments here. Narrowing to this voucher name and branch is done
        ' afterwards by VoucherSettingTBLBindingSource.Filter.
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Each adapter gets the connection string assigned separately, just before its own Fill. A
        ' table adapter opens a closed connection for the Fill and closes it again, so the new
        ' string is used on that call. An adapter added to this handler needs the same pair of
        ' lines, or it keeps whatever connection string it already had.
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Also filled without arguments; narrowed to the current branch by the ComBranch filter
        ' further down.
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        ' The party name is passed to FillByEqlLedName as an argument, not as a filter string, so
        ' no binding-source filter follows for ledger heads.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Ledger heads are loaded by the party name in partytxt, using the text the box holds when
        ' the tick fires.
        Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, partytxt.Text)
        ' Cleared first because the list is rebuilt from disk each time this handler runs. Without
        ' the clear, a repeated run would add every name twice.
        ComboBox2.Items.Clear()
        ' The folder is taken from the program's own folder, as are the saved settings below, so
        ' a start from another working directory finds it too. Directory.GetFiles throws when the
        ' folder does not exist, and no On Error handler is active yet. The exception then leaves
        ' the handler before Timer1 is switched off.
        Dim rptdirectory As String = My.Application.Info.DirectoryPath & "\Templates\Invoices"
        ' Every file in the folder is listed, whatever its extension, in the order GetFiles
        ' returns them, which is not guaranteed to be sorted.
        Dim rptname() As String = Directory.GetFiles(rptdirectory)
        ' rptfile holds one full path per pass of the loop below.
        Dim rptfile As String
        ' For an empty folder GetFiles returns an empty array, so ComboBox2 ends with no items but
        ' still receives any saved template name as its text further down.
        For Each rptfile In rptname
            ' Only the bare name is shown, so a file Standard with any extension appears as
            ' "Standard". Two files that differ only by extension appear as two identical entries.
            ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(rptfile))
        Next
        ' Both printer lists come from the same InstalledPrinters collection. They are filled
        ' here, before the saved printer names are written into their Text further down.
        DefaultPrinterComboBox.Items.Clear()
        ' printername receives each entry of InstalledPrinters in turn as a plain name string.
        Dim printername As String
        ' With no printers installed, the loop body never runs. Both combos then stay empty, yet
        ' the saved printer names are still written into their Text below.
        For Each printername In PrinterSettings.InstalledPrinters
            DefaultPrinterComboBox.Items.Add(printername)
        Next
        ' Cleared on every run for the same reason as ComboBox2, so a repeated tick does not list
        ' each printer twice.
        DefaultPrinter2ComboBox.Items.Clear()
        ' Filled as a separate list so the second printer combo keeps its own items and selection.
        For Each printername2 As String In PrinterSettings.InstalledPrinters
            ' printername2 is declared in the loop header and lives only inside this loop, apart
            ' from printername above.
            DefaultPrinter2ComboBox.Items.Add(printername2)
        Next
        ' The data branch is chosen by VoucherType.Text, but the settings files below are chosen
        ' by the VoucherSetting grid row's Cells(1). These are two separate sources. Both arms
        ' here run the same fills and filters, so an edit to one arm must be repeated in the other
        ' to keep Stock Transfer in step.
        If VoucherType.Text = "Stock Transfer" Then
            ' Worked example: take VcNameTxt as Sales, VcNoTxt as 15 and the branch label as Main.
            ' The fill brings every TransactionsTBL row numbered 15, and the filter on the next
            ' line becomes MVoucherName = 'Sales'and MInvNo ='15'and MBranch ='Main'and MPrint
            ' ='Yes'. The missing space before each and still parses, because the closing quote
            ' ends each literal.
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The fill is keyed on the invoice number only and brings in rows of every voucher
            ' name and branch with that number. The filter on the next line narrows them to this
            ' voucher name and the current branch.
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, VcNoTxt.Text)
            ' Only lines whose MPrint holds the string 'Yes' are shown. Any other value, including
            ' empty or DBNull, keeps a line out of the printout. The string is a DataView
            ' row-filter expression, so its column names must match the dataset columns exactly.
            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VcNameTxt.Text & "'and MInvNo ='" & VcNoTxt.Text & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MPrint ='" & "Yes" & "'"
            ' The single-row table is read the same way: fill by number here, narrow by name and
            ' branch on the filter line.
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Fill by number, then narrow by voucher name and branch. Unlike the line items, there
            ' is no MPrint condition here.
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, VcNoTxt.Text)
            ' With the same example values, this filter reads MSVoucherName = 'Sales'and MSInvNo
            ' ='15'and MSBranch ='Main'. The MS-prefixed columns play the same role as the
            ' M-prefixed ones used for the line items.
            TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VcNameTxt.Text & "'and MSInvNo ='" & VcNoTxt.Text & "'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            ' This filter picks the VoucherSetting row whose Cells(1) decides which saved settings
            ' are loaded below. If it matches no row, the grid has no current row.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & VcNameTxt.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            ' Company details are narrowed to the current branch.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
            ' The three arguments go in the order branch, voucher name, number, matching the order
            ' in the method name. Swapping two of them would still compile but would compare each
            ' value against the wrong column.
            Me.TaxSummaryTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The tax summary is already limited by branch, voucher name and number in the query,
            ' so it needs no binding-source filter.
            Me.TaxSummaryTBLTableAdapter.FillByTSBranchTSVoucherNameTSVoucherNo(Me.DordaFenDBDataSet.TaxSummaryTBL, MdiMainFrm.branchlbl.Text, VcNameTxt.Text, VcNoTxt.Text)
        Else
            ' Same sequence as the Stock Transfer arm above.
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Every voucher type other than Stock Transfer comes through this arm. For example,
            ' number 15 of both a Sales and a Quotation voucher is loaded here, and only the
            ' filter on the next line keeps the rows named in VcNameTxt.
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, VcNoTxt.Text)
            ' Same MPrint = 'Yes' rule as above: only lines marked for printing appear.
            TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VcNameTxt.Text & "'and MInvNo ='" & VcNoTxt.Text & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MPrint ='" & "Yes" & "'"
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, VcNoTxt.Text)
            TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VcNameTxt.Text & "'and MSInvNo ='" & VcNoTxt.Text & "'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            ' This filter settles which VoucherSetting row is current, and that row's Cells(1)
            ' then chooses the settings block. So the data filled in this arm can be paired with
            ' the files of whatever type that row names.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & VcNameTxt.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
            Me.TaxSummaryTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.TaxSummaryTBLTableAdapter.FillByTSBranchTSVoucherNameTSVoucherNo(Me.DordaFenDBDataSet.TaxSummaryTBL, MdiMainFrm.branchlbl.Text, VcNameTxt.Text, VcNoTxt.Text)
        End If
        ' Cells(1) of the current VoucherSetting row is compared as text against fixed
        ' voucher-type names. A type not named in any block below keeps whatever the controls
        ' already show. If the filter above matched no row, CurrentRow is Nothing and no block
        ' applies, so the load goes straight on to the template below.
        If VoucherSettingTBLDataGridView.CurrentRow Is Nothing Then GoTo SettingsRead
        ' The eighteen tests are separate If statements, not ElseIf, so every test runs and each
        ' one reads CurrentRow.Cells(1) afresh. Because the eighteen names all differ, at most one
        ' block does its reads. Cells(1) is the grid's second column, so moving that column in the
        ' grid changes which value is compared.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            ' Each read gets its own On Error GoTo that points at the label just after it. A
            ' failure opening or reading one file then skips only that setting, and the next read
            ' still runs. Labels are scoped to the whole procedure, so every voucher-type block
            ' needs five labels of its own. Sales uses L0 to L4, and a new voucher type needs the
            ' next unused ones, L90 onward.
            On Error GoTo L0
            ' The path is rebuilt from the application directory in every step, not from the
            ' current directory used for the Templates folder.
            Dim path As String = My.Application.Info.DirectoryPath
            ' Settings are plain text files beside the executable, one value per file, despite the
            ' .dll extension. Each name is "2", then the voucher type with its spaces removed,
            ' then a suffix. For "Sales Return" the five files are 2SalesReturnTemplate.dll,
            ' 2SalesReturnPrintSize.dll, 2SalesReturn_AutoPrinter1Template.dll,
            ' 2SalesReturn_AutoPrinter2Template.dll and 2SalesReturn_AutoPrintSecondEnable.dll.
            ' Only the two printer files and the second-print file have an underscore after the
            ' type.
            Dim dllpath As String = path & "\2SalesTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                ' The reader keeps the file open until the Close call after the value has been
                ' copied into the control.
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                ' Only the first line of the file is used. An empty file gives Nothing, which
                ' clears the combo box text.
                Dim aText As String = template.ReadLine
                ' If the restored name equals an entry built from the Templates folder, setting
                ' Text selects that entry. A name with no matching file is still shown as text.
                ComboBox2.Text = (aText)
                template.Close()
            End If
' Reached in three ways: by falling through after a successful read, when the file does not exist,
' or through the On Error jump when opening or reading fails.
L0:
            ' This replaces the handler armed for the template read, so from here on a failure
            ' jumps past the page-size read to L1 rather than back to L0.
            On Error GoTo L1
            ' path2 to path5 get new names only because each Dim in one block needs its own name.
            ' They all hold the same application folder.
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2SalesPrintSize.dll"
            ' filedll2 is the same string as dllpath2. Exists tests one name and
            ' OpenTextFileReader opens the other, so a change to this file name must be made in
            ' dllpath2, which feeds both.
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                ' ReadLine stops at the first line break, and anything else on that line becomes
                ' part of the text. For example, a line of "A4 " with a trailing space matches no
                ' radio button later.
                Dim aText2 As String = template2.ReadLine
                ' This text must be one of the exact strings tested after Button3_Click: "A4",
                ' "Letter", "A5", "A5 Letter", "A5 Vertical", "ThermalRoll" or "Custom". Otherwise
                ' no page-size radio button is set.
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
' Reached after the page-size step, whether it read the file, found none or failed.
L1:
            On Error GoTo L2
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2Sales_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                ' A name that is not among the installed printers is still shown as the combo's
                ' text, since nothing here checks it against the list.
                Dim aText3 As String = template3.ReadLine
                ' The saved printer name is written after both printer lists were filled at the
                ' top of the handler.
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L2:
            On Error GoTo L3
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2Sales_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                ' The second printer combo keeps its own saved name, so the two combos can hold
                ' different printers.
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L3:
            On Error GoTo L4
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2Sales_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                ' Only a first line of exactly "Enable" ticks SecondPrintChk. Any other content
                ' unticks it, including an empty file, which gives Nothing. A missing file leaves
                ' the box as it was.
                If aText5 = "Enable" Then
                    ' Checked is set even when it already holds that value. A CheckedChanged
                    ' handler, if one is attached, runs only when the value actually changes.
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
' The Sales block ends here, and control drops to the next test, which compares the same cell
' again.
L4:
        End If
        ' Same five reads as the Sales block, with file prefix 2ProformaInvoice and labels L5 to
        ' L9.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
            ' The test string keeps the space of the stored type, but every file name below drops
            ' it: "Proforma Invoice" maps to the 2ProformaInvoice prefix. Renaming a type
            ' therefore means changing both the test and all five file names.
            On Error GoTo L5
            ' Because Visual Basic names ignore case, this local path hides the System.IO.Path
            ' class inside the block. A call such as Path.GetFileName written here would resolve
            ' to the string variable, not to the class.
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2ProformaInvoiceTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L5:
            On Error GoTo L6
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2ProformaInvoicePrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L6:
            On Error GoTo L7
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2ProformaInvoice_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L7:
            On Error GoTo L8
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2ProformaInvoice_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L8:
            On Error GoTo L9
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2ProformaInvoice_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                ' A first line such as "Enable " with a trailing space, or "Enabled", counts as
                ' other content and unticks SecondPrintChk.
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L9:
        End If
        ' Same five reads, with file prefix 2SalesReturn and labels L10 to L14.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
            ' The = test compares whole values, so a row of "Sales Return" skips the Sales block
            ' above and runs only this block.
            On Error GoTo L10
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2SalesReturnTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L10:
            On Error GoTo L11
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2SalesReturnPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L11:
            On Error GoTo L12
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2SalesReturn_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L12:
            On Error GoTo L13
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2SalesReturn_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L13:
            On Error GoTo L14
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2SalesReturn_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L14:
        End If
        ' Same five reads, with file prefix 2Purchase and labels L15 to L19.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
            ' As with Sales, "Purchase" matches only that exact value. Purchase Return and
            ' Purchase Order rows reach their own blocks further down.
            On Error GoTo L15
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2PurchaseTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L15:
            On Error GoTo L16
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2PurchasePrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L16:
            On Error GoTo L17
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2Purchase_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L17:
            On Error GoTo L18
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2Purchase_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L18:
            On Error GoTo L19
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2Purchase_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L19:
        End If
        ' Same five reads, with file prefix 2PurchaseReturn and labels L20 to L24.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            ' Labels L20 to L24 belong to this block alone. A label name may appear only once in a
            ' procedure, so reusing any of them elsewhere in this handler would not compile.
            On Error GoTo L20
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2PurchaseReturnTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L20:
            On Error GoTo L21
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2PurchaseReturnPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L21:
            On Error GoTo L22
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2PurchaseReturn_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L22:
            On Error GoTo L23
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2PurchaseReturn_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L23:
            On Error GoTo L24
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2PurchaseReturn_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L24:
        End If
        ' Same five reads, with file prefix 2StockTransfer and labels L25 to L29. This block is
        ' chosen by the grid's Cells(1), independently of the VoucherType.Text test above.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
            ' Take a Stock Transfer voucher whose setting row also says Stock Transfer: its data
            ' comes from the first arm above, and these files fill the controls. If the row names
            ' another type, that type's block runs instead, with this same data.
            On Error GoTo L25
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2StockTransferTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L25:
            On Error GoTo L26
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2StockTransferPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L26:
            On Error GoTo L27
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2StockTransfer_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L27:
            On Error GoTo L28
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2StockTransfer_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L28:
            On Error GoTo L29
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2StockTransfer_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L29:
        End If
        ' Same five reads, with file prefix 2Quotation and labels L30 to L34.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
            ' A missing Quotation file leaves its control as it was. After a Quotation row, the
            ' controls can therefore mix restored values with values they held before the tick.
            On Error GoTo L30
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2QuotationTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L30:
            On Error GoTo L31
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2QuotationPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L31:
            On Error GoTo L32
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2Quotation_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L32:
            On Error GoTo L33
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2Quotation_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L33:
            On Error GoTo L34
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2Quotation_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L34:
        End If
        ' Same five reads, with file prefix 2DeliveryNote and labels L35 to L39.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
            ' The five files of a type are independent and each is optional. For example, if only
            ' 2DeliveryNotePrintSize.dll exists, just the page size is restored, and the template,
            ' both printers and the check box stay as they were.
            On Error GoTo L35
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2DeliveryNoteTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L35:
            On Error GoTo L36
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2DeliveryNotePrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L36:
            On Error GoTo L37
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2DeliveryNote_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L37:
            On Error GoTo L38
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2DeliveryNote_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L38:
            On Error GoTo L39
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2DeliveryNote_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L39:
        End If
        ' Same five reads, with file prefix 2ReceiptNote and labels L40 to L44.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
            On Error GoTo L40
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2ReceiptNoteTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L40:
            On Error GoTo L41
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2ReceiptNotePrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L41:
            On Error GoTo L42
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2ReceiptNote_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L42:
            On Error GoTo L43
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2ReceiptNote_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L43:
            On Error GoTo L44
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2ReceiptNote_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L44:
        End If
        ' Same five reads, with file prefix 2JobCard and labels L45 to L49.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
            On Error GoTo L45
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2JobCardTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L45:
            On Error GoTo L46
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2JobCardPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L46:
            On Error GoTo L47
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2JobCard_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L47:
            On Error GoTo L48
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2JobCard_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L48:
            On Error GoTo L49
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2JobCard_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L49:
        End If
        ' Same five reads, with file prefix 2SalesOrder and labels L50 to L54.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
            ' "Sales Order" is a separate value from "Sales", so a Sales Order row never reads the
            ' 2Sales files.
            On Error GoTo L50
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2SalesOrderTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L50:
            On Error GoTo L51
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2SalesOrderPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L51:
            On Error GoTo L52
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2SalesOrder_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L52:
            On Error GoTo L53
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2SalesOrder_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L53:
            On Error GoTo L54
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2SalesOrder_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L54:
        End If
        ' Same five reads, with file prefix 2PurchaseOrder and labels L55 to L59.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
            On Error GoTo L55
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2PurchaseOrderTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L55:
            On Error GoTo L56
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2PurchaseOrderPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L56:
            On Error GoTo L57
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2PurchaseOrder_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L57:
            On Error GoTo L58
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2PurchaseOrder_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L58:
            On Error GoTo L59
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2PurchaseOrder_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L59:
        End If
        ' Same five reads, with file prefix 2OpeningStock and labels L60 to L64.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
            On Error GoTo L60
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2OpeningStockTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L60:
            On Error GoTo L61
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2OpeningStockPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L61:
            On Error GoTo L62
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2OpeningStock_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L62:
            On Error GoTo L63
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2OpeningStock_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L63:
            On Error GoTo L64
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2OpeningStock_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L64:
        End If
        ' Same five reads, with file prefix 2StockAdjustmentIN and labels L65 to L69. The match
        ' uses the type name as stored, with "IN" in capitals.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
            ' The file prefix keeps the same capitals, 2StockAdjustmentIN, so the test string and
            ' all five file names stay in step with the stored type.
            On Error GoTo L65
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2StockAdjustmentINTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L65:
            On Error GoTo L66
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2StockAdjustmentINPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L66:
            On Error GoTo L67
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2StockAdjustmentIN_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L67:
            On Error GoTo L68
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2StockAdjustmentIN_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L68:
            On Error GoTo L69
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2StockAdjustmentIN_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L69:
        End If
        ' Same five reads, with file prefix 2StockAdjustmentOUT and labels L70 to L74. The match
        ' uses the type name as stored, with "OUT" in capitals.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
            On Error GoTo L70
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2StockAdjustmentOUTTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L70:
            On Error GoTo L71
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2StockAdjustmentOUTPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L71:
            On Error GoTo L72
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2StockAdjustmentOUT_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L72:
            On Error GoTo L73
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2StockAdjustmentOUT_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L73:
            On Error GoTo L74
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2StockAdjustmentOUT_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L74:
        End If
        ' Same five reads, with file prefix 2Production and labels L75 to L79.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            On Error GoTo L75
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2ProductionTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L75:
            On Error GoTo L76
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2ProductionPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L76:
            On Error GoTo L77
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2Production_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L77:
            On Error GoTo L78
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2Production_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L78:
            On Error GoTo L79
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2Production_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L79:
        End If
        ' Same five reads, with file prefix 2LocationTransfer and labels L80 to L84.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
            On Error GoTo L80
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2LocationTransferTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L80:
            On Error GoTo L81
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2LocationTransferPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L81:
            On Error GoTo L82
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2LocationTransfer_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L82:
            On Error GoTo L83
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2LocationTransfer_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L83:
            On Error GoTo L84
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2LocationTransfer_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
L84:
        End If
        ' Same five reads, with file prefix 2PhysicalStock and labels L85 to L89.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
            On Error GoTo L85
            Dim path As String = My.Application.Info.DirectoryPath
            Dim dllpath As String = path & "\2PhysicalStockTemplate.dll"
            'file exist check
            If System.IO.File.Exists(dllpath) = True Then
                Dim template As System.IO.StreamReader
                template = My.Computer.FileSystem.OpenTextFileReader(dllpath)
                Dim aText As String = template.ReadLine
                ComboBox2.Text = (aText)
                template.Close()
            End If
L85:
            On Error GoTo L86
            Dim path2 As String = My.Application.Info.DirectoryPath
            Dim dllpath2 As String = path2 & "\2PhysicalStockPrintSize.dll"
            Dim filedll2 As String = dllpath2
            If System.IO.File.Exists(filedll2) = True Then
                Dim template2 As System.IO.StreamReader
                template2 = My.Computer.FileSystem.OpenTextFileReader(dllpath2)
                Dim aText2 As String = template2.ReadLine
                PageSizeTemplateComboBox.Text = (aText2)
                template2.Close()
            End If
L86:
            On Error GoTo L87
            Dim path3 As String = My.Application.Info.DirectoryPath
            Dim dllpath3 As String = path3 & "\2PhysicalStock_AutoPrinter1Template.dll"
            Dim filedll3 As String = dllpath3
            If System.IO.File.Exists(filedll3) = True Then
                Dim template3 As System.IO.StreamReader
                template3 = My.Computer.FileSystem.OpenTextFileReader(dllpath3)
                Dim aText3 As String = template3.ReadLine
                DefaultPrinterComboBox.Text = (aText3)
                template3.Close()
            End If
L87:
            On Error GoTo L88
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim dllpath4 As String = path4 & "\2PhysicalStock_AutoPrinter2Template.dll"
            Dim filedll4 As String = dllpath4
            If System.IO.File.Exists(filedll4) = True Then
                Dim template4 As System.IO.StreamReader
                template4 = My.Computer.FileSystem.OpenTextFileReader(dllpath4)
                Dim aText4 As String = template4.ReadLine
                DefaultPrinter2ComboBox.Text = (aText4)
                template4.Close()
            End If
L88:
            On Error GoTo L89
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim dllpath5 As String = path5 & "\2PhysicalStock_AutoPrintSecondEnable.dll"
            Dim filedll5 As String = dllpath5
            If System.IO.File.Exists(filedll5) = True Then
                Dim template5 As System.IO.StreamReader
                template5 = My.Computer.FileSystem.OpenTextFileReader(dllpath5)
                Dim aText5 As String = template5.ReadLine
                If aText5 = "Enable" Then
                    SecondPrintChk.Checked = True
                Else
                    SecondPrintChk.Checked = False
                End If
                template5.Close()
            End If
' This is the last settings label; when the Physical Stock block ends here, control falls through
' to SettingsRead.
L89:
        End If
' Reached by the GoTo when no VoucherSetting row matched, and otherwise by falling out of the last
' settings block. Either way, every path runs Button3_Click and the radio updates below.
SettingsRead:
        ' Called only after the template, page size, both printers and the second-print option
        ' have been restored into the controls.
        Button3_Click(sender, e)
        ' Each radio follows the restored page-size text by exact match. Any other text, including
        ' empty, leaves the radios as they were. At most one test can match, since the seven
        ' strings differ.
        If PageSizeTemplateComboBox.Text = "A4" Then
            ' If these radios have CheckedChanged handlers, those handlers run here, after
            ' Button3_Click and not before it.
            A4Radio.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "Letter" Then
            ' "Letter" and "A5 Letter" are separate whole-value tests, so the text "A5 Letter"
            ' checks only A5Letter and never LetterRadio.
            LetterRadio.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "A5" Then
            ' "A5" likewise does not match "A5 Vertical" or "A5 Letter"; each of those has its own
            ' test below.
            A5Btn.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "A5 Letter" Then
            A5Letter.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "A5 Vertical" Then
            A5VerticalBtn.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "ThermalRoll" Then
            ' The stored text is "ThermalRoll" with no space, so "Thermal Roll" would set no
            ' radio.
            Roll.Checked = True
        End If
        If PageSizeTemplateComboBox.Text = "Custom" Then
            Custom.Checked = True
        End If
        ' Panel14 follows the design-mode box on MainTransaction2 as it stands when this tick
        ' runs.
        If MainTransaction2.DesignModeChk.Checked = False Then
            ' The box is read once, here. Ticking it later does not show Panel14 until this
            ' handler runs again.
            Panel14.Visible = False
        Else
            Panel14.Visible = True
        End If
        ' Stopping Timer1 here keeps the load from repeating on the next tick.
        Timer1.Enabled = False
        ' The auto-print and button-enable timers start only now, once the data, lists and saved
        ' settings are in place.
        AutoPrintClickTimer.Enabled = True
        ' Both timers are enabled in the same tick. Which one fires first depends on their
        ' intervals, not on the order of these two lines.
        PrintbtnenableTmr.Enabled = True
    End Sub

End Class
