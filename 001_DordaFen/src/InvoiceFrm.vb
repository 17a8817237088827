' Prepares the invoice print form when it loads. It lists the report templates found in the
' Templates\Invoices folder and loads the voucher's rows from the database into the form's data
' set. It then restores the template and page size stored for the voucher's type. Each table
' adapter is pointed at the connection string in MdiMainFrm.DTConText, filled with a query keyed
' on the voucher number, name, branch, party or project reference, and its binding source is often
' narrowed again in memory on the same values. The voucher type is read from the second cell of
' the current row of VoucherSettingTBLDataGridView. For that single type, the first line of a
' matching Template.dll and PrintSize.dll text file beside the executable is copied into ComboBox2
' and PageSizeTemplateComboBox, with read errors caught by On Error GoTo so loading goes on.
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class InvoiceFrm
    ''' <summary>
    ''' Runs once as the form opens, so VoucherType, VcNameTxt, VcNoTxt, partytxt and ProjectReferNo
    ''' must already hold the voucher's values before the form is shown, because every fill and
    ''' filter below reads them.
    ''' </summary>
    Private Sub InvoiceFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The report button starts disabled on each load; nothing in this handler turns it back
        ' on.
        ViewReport.Enabled = False
        ' Clearing first means the list holds only the files found on this load, with no entries
        ' left from an earlier one.
        Me.ComboBox2.Items.Clear()
        ' The template folder is resolved against My.Application.Info.DirectoryPath, the same
        ' folder from which the saved template and size files below are read.
        Dim folderPath As String = My.Application.Info.DirectoryPath & "\Templates\Invoices"
        ' No error handler is active yet at this point, so a missing Templates\Invoices folder
        ' makes Directory.GetFiles throw and the rest of the load does not run.
        For Each RDLfile As String In Directory.GetFiles(folderPath)
            ' Only the bare file name goes into the list, so a file such as Standard.rdlc appears
            ' as Standard, which is the same form that the saved template files further down write
            ' into ComboBox2.Text.
            Me.ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(RDLfile))
        Next
        ' Both branches run the same fills and filters in the same order. The only difference is
        ' that for a Stock Transfer the transaction rows must also have MTransactionBranch equal
        ' to the current branch label, not just MBranch.
        If VoucherType.Text = "Stock Transfer" Then
            ' Each adapter's connection string is set just before its own fill, so every query
            ' runs against the database named in the main form's DTConText box at the moment this
            ' form loads.
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The query only narrows by invoice number, so rows of other voucher names or branches
            ' that share the number can arrive here and are removed by the binding source filter
            ' next.
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, VcNoTxt.Text)
            ' Every text value has its single quotes doubled so it stays one filter literal: a
            ' branch typed as Shop 'A' becomes 'Shop ''A'''. With name Sales, number 105 and
            ' branch Main the filter reads MVoucherName = 'Sales'and MInvNo ='105'and MBranch
            ' ='Main' and MTransactionBranch = 'Main'and MPrint ='Yes', so only rows flagged Yes
            ' for printing are shown.
            Me.TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and MInvNo ='" & VcNoTxt.Text.Replace("'", "''") & "'and MBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "' and MTransactionBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'and MPrint ='Yes'"

            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The single-row table is filled by MSInvNo and then kept to the matching voucher name
            ' and branch. Unlike the transaction rows, it has no print flag condition.
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, VcNoTxt.Text)
            ' Quote doubling is applied here as on the transaction filter, so a name containing an
            ' apostrophe cannot end the literal early.
            Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and MSInvNo ='" & VcNoTxt.Text.Replace("'", "''") & "'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
            '**************************
            '*  Voucher Setting Table *'
            '**************************
            Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The voucher type checks further down read VoucherSettingTBLDataGridView, and they
            ' run only after this fill and all the others have finished.
            Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranch(Me.DordaFenDBDataSet.VoucherSettingTBL, VcNameTxt.Text, MdiMainFrm.branchlbl.Text)
            '**************************
            '*  Company Table         *'
            '**************************
            Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Company details are chosen by branch alone, so every voucher printed from one branch
            ' shares the same company rows.
            Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, MdiMainFrm.branchlbl.Text)
            '**************************
            '*  Ledger Head Table         *'
            '**************************
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The ledger head is picked by the party text exactly as typed in partytxt, and no
            ' binding source filter is applied afterwards.
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, partytxt.Text)
            '**************************
            '*  Tax Summary Table         *'
            '**************************
            Me.TaxSummaryTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The argument order here is branch, voucher name, voucher number, which differs from
            ' the ledger voucher fill below, so keep the order when changing either call.
            Me.TaxSummaryTBLTableAdapter.FillByTSBranchTSVoucherNameTSVoucherNo(Me.DordaFenDBDataSet.TaxSummaryTBL, MdiMainFrm.branchlbl.Text, VcNameTxt.Text, VcNoTxt.Text)
            '**************************
            '*  Ledger Voucher Table         *'
            '**************************
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' This fill takes voucher name, branch, voucher number in that order, and the filter
            ' on the next line repeats the same three conditions in memory.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, VcNameTxt.Text, MdiMainFrm.branchlbl.Text, VcNoTxt.Text)
            ' The in-memory filter matches the query's own keys, so it only removes rows if the
            ' query returns extra ones.
            Me.LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and LedSinBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'and LedSinVoucherNo ='" & VcNoTxt.Text.Replace("'", "''") & "'"
            '**************************
            '*  Project Head Table         *'
            '**************************
            Me.ProjectHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Val reads only the leading number of the project reference: 17 gives 17, 17/A also
            ' gives 17, and an empty box gives 0, so a voucher with no reference looks for project
            ' number 0.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead, Val(ProjectReferNo.Text), MdiMainFrm.branchlbl.Text)
            ' The Double from Val becomes text when joined into the filter, so 17 is written as
            ' '17'. The branch still has its quotes doubled as in the other filters.
            Me.ProjectHeadBindingSource.Filter = "ProjVcNo = '" & Val(ProjectReferNo.Text) & "'and ProjBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        Else
            ' From here the non Stock Transfer path repeats the same adapters with the same keys,
            ' again setting each connection string before its fill.
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, VcNoTxt.Text)
            ' Compared with the Stock Transfer filter, this one has no MTransactionBranch
            ' condition, so rows are kept whatever their transaction branch as long as MBranch is
            ' the current branch and MPrint is Yes.
            Me.TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and MInvNo ='" & VcNoTxt.Text.Replace("'", "''") & "'and MBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'and MPrint ='Yes'"

            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, VcNoTxt.Text)
            ' This is the same single-row filter as in the Stock Transfer branch.
            Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and MSInvNo ='" & VcNoTxt.Text.Replace("'", "''") & "'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
            '**************************
            '*  Voucher Setting Table *'
            '**************************
            Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Voucher settings again come from voucher name plus branch, feeding the same grid
            ' read by the type checks below.
            Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranch(Me.DordaFenDBDataSet.VoucherSettingTBL, VcNameTxt.Text, MdiMainFrm.branchlbl.Text)
            '**************************
            '*  Company Table         *'
            '**************************
            Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, MdiMainFrm.branchlbl.Text)
            '**************************
            '*  Ledger Head Table         *'
            '**************************
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' The party ledger lookup is identical to the Stock Transfer path.
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, partytxt.Text)
            '**************************
            '*  Tax Summary Table         *'
            '**************************
            Me.TaxSummaryTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' Same argument order as before: branch, voucher name, voucher number.
            Me.TaxSummaryTBLTableAdapter.FillByTSBranchTSVoucherNameTSVoucherNo(Me.DordaFenDBDataSet.TaxSummaryTBL, MdiMainFrm.branchlbl.Text, VcNameTxt.Text, VcNoTxt.Text)
            '**************************
            '*  Ledger Voucher Table         *'
            '**************************
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, VcNameTxt.Text, MdiMainFrm.branchlbl.Text, VcNoTxt.Text)
            ' Here the ledger voucher rows are held to voucher name, branch and number, with
            ' quotes doubled in each value.
            Me.LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and LedSinBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'and LedSinVoucherNo ='" & VcNoTxt.Text.Replace("'", "''") & "'"
            '**************************
            '*  Project Head Table         *'
            '**************************
            Me.ProjectHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ' An empty or non-numeric project reference again becomes 0 through Val before the
            ' query runs.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead, Val(ProjectReferNo.Text), MdiMainFrm.branchlbl.Text)
            ' The project filter uses the same Val result as the fill on the line above, so both
            ' look for the same project number.
            Me.ProjectHeadBindingSource.Filter = "ProjVcNo = '" & Val(ProjectReferNo.Text) & "'and ProjBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        End If

        ' Each type check reads the second cell of the grid's current row, so the grid must have a
        ' current row when the load reaches this point. The cell value is never changed between
        ' checks, and each check uses a different type text, so at most one of the blocks below
        ' runs.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
            ' From here, an error while opening or reading the template file jumps to NoSales. The
            ' combo then keeps the text it had, and the page size file is still tried.
            On Error GoTo NoSales
            ' Inside these blocks the local named path hides the imported System.IO.Path class,
            ' because VB names ignore case. Any Path method needed here would have to be fully
            ' qualified.
            Dim path As String = My.Application.Info.DirectoryPath
            ' The file sits beside the executable, for example <app folder>\SalesTemplate.dll. It
            ' is opened as plain text despite its extension.
            Dim fullPath As String = path & "\SalesTemplate.dll"
            Dim filePath As String = fullPath
            ' A missing file is not an error; the block just falls through to the label and the
            ' combo is left unchanged.
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                ' OpenTextFileReader opens the stored choice as text, and the reader is closed
                ' right after the single read.
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                ' Only the first line is used, and any further lines are ignored. An empty file
                ' gives Nothing from ReadLine.
                strLine = reader.ReadLine
                ' The stored line is put into the combo as text, and it is not checked against the
                ' template names listed at the top of this handler.
                ComboBox2.Text = strLine
                reader.Close()
            End If
' This point is reached either after a normal read or straight from an error in the template read
' above.
NoSales:
            ' This replaces the NoSales handler, so errors in the size file now jump past the page
            ' size assignment to NoSalesSize.
            On Error GoTo NoSalesSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            ' The page size choice is kept in a separate file from the template choice, so either
            ' one can be present without the other.
            Dim fullPath1 As String = path1 & "\SalesPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                ' As with the template, the first line becomes the page size combo's text without
                ' being checked against the combo's items.
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
' The last handler set stays in force after this block ends, and the type blocks that follow each
' set their own before reading.
NoSalesSize:
        End If

        ' Proforma invoices use ProformaInvoiceTemplate.dll and ProformaInvoicePrintSize.dll, with
        ' NoProf and NoProfSize as the error exits, in the same read-first-line pattern as Sales.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
            On Error GoTo NoProf
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\ProformaInvoiceTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
' An error reading the proforma template lands here, so the proforma page size is still restored.
NoProf:
            On Error GoTo NoProfSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\ProformaInvoicePrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoProfSize:
        End If

        ' Sales returns keep their own pair of files, SalesReturnTemplate.dll and
        ' SalesReturnPrintSize.dll, separate from Sales, so the two types can use different
        ' templates.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
            On Error GoTo NoSalesRet
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\SalesReturnTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoSalesRet:
            On Error GoTo NoSalesRetSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\SalesReturnPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoSalesRetSize:
        End If

        ' Purchase restores from PurchaseTemplate.dll and PurchasePrintSize.dll. Its labels
        ' NoPurchase and NoPurchaseSize must stay unique within the method, like every label here.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
            On Error GoTo NoPurchase
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\PurchaseTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoPurchase:
            On Error GoTo NoPurchaseSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\PurchasePrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoPurchaseSize:
        End If

        ' Purchase Return follows the same two-file pattern with its own labels, NoPurchaseRet and
        ' NoPurchaseRetSize.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            On Error GoTo NoPurchaseRet
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\PurchaseReturnTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoPurchaseRet:
            On Error GoTo NoPurchaseRetSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\PurchaseReturnPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoPurchaseRetSize:
        End If

        ' This check reads the grid cell, not VoucherType.Text used in the fill branch above, so
        ' the Stock Transfer files are restored only when the voucher setting row itself says
        ' Stock Transfer.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
            On Error GoTo NoStockTrans
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\StockTransferTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoStockTrans:
            On Error GoTo NoStockTransSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\StockTransferPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoStockTransSize:
        End If

        ' Quotation restores from QuotationTemplate.dll and QuotationPrintSize.dll. If either file
        ' is missing, that combo keeps its earlier text.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
            On Error GoTo NoQuote
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\QuotationTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoQuote:
            On Error GoTo NoQuoteSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\QuotationPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoQuoteSize:
        End If

        ' Delivery Note uses DeliveryNoteTemplate.dll and DeliveryNotePrintSize.dll, reading only
        ' the first line of each.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
            On Error GoTo NoDelivery
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\DeliveryNoteTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoDelivery:
            On Error GoTo NoDeliverySize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\DeliveryNotePrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoDeliverySize:
        End If

        ' Receipt Note reads ReceiptNoteTemplate.dll and ReceiptNotePrintSize.dll. A failure in
        ' the first read skips to NoReceipt, leaving the size read to run.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
            On Error GoTo NoReceipt
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\ReceiptNoteTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoReceipt:
            On Error GoTo NoReceiptSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\ReceiptNotePrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoReceiptSize:
        End If

        ' Job Card uses JobCardTemplate.dll and JobCardPrintSize.dll in the same pattern.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
            On Error GoTo NoJobCard
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\JobCardTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoJobCard:
            On Error GoTo NoJobCardSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\JobCardPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoJobCardSize:
        End If

        ' Sales Order keeps its own template and size files, so it does not share the Sales
        ' choice.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
            On Error GoTo NoSalesOrder
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\SalesOrderTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoSalesOrder:
            On Error GoTo NoSalesOrderSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\SalesOrderPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoSalesOrderSize:
        End If

        ' Purchase Order likewise reads PurchaseOrderTemplate.dll and PurchaseOrderPrintSize.dll,
        ' separate from Purchase.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
            On Error GoTo NoPurchaseOrder
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\PurchaseOrderTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoPurchaseOrder:
            On Error GoTo NoPurchaseOrderSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\PurchaseOrderPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoPurchaseOrderSize:
        End If

        ' Opening Stock restores from OpeningStockTemplate.dll and OpeningStockPrintSize.dll.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
            On Error GoTo NoOpenStock
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\OpeningStockTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoOpenStock:
            On Error GoTo NoOpenStockSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\OpeningStockPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoOpenStockSize:
        End If

        ' The type text must match exactly, including the IN suffix. The file names carry the same
        ' suffix, as in StockAdjustmentINTemplate.dll.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
            On Error GoTo NoStockAdjIN
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\StockAdjustmentINTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoStockAdjIN:
            On Error GoTo NoStockAdjINSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\StockAdjustmentINPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoStockAdjINSize:
        End If

        ' This is the OUT counterpart, reading StockAdjustmentOUTTemplate.dll and
        ' StockAdjustmentOUTPrintSize.dll.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
            On Error GoTo NoStockAdjOut
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\StockAdjustmentOUTTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoStockAdjOut:
            On Error GoTo NoStockAdjOutSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\StockAdjustmentOUTPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoStockAdjOutSize:
        End If

        ' Production restores from ProductionTemplate.dll and ProductionPrintSize.dll.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            On Error GoTo NoProduction
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\ProductionTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoProduction:
            On Error GoTo NoProductionSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\ProductionPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoProductionSize:
        End If

        ' Location Transfer is a separate type from Stock Transfer and reads its own
        ' LocationTransfer files.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
            On Error GoTo NoLocationTrans
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\LocationTransferTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoLocationTrans:
            On Error GoTo NoLocationTransSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\LocationTransferPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoLocationTransSize:
        End If

        ' Physical Stock is the last type checked. Any type not listed in these blocks leaves both
        ' combos as they were after the template list was filled.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
            On Error GoTo NoPhysical
            Dim path As String = My.Application.Info.DirectoryPath
            Dim fullPath As String = path & "\PhysicalStockTemplate.dll"
            Dim filePath As String = fullPath
            If File.Exists(filePath) Then
                Dim reader As System.IO.StreamReader
                Dim strLine As String

                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
                strLine = reader.ReadLine
                ComboBox2.Text = strLine
                reader.Close()
            End If
NoPhysical:
            On Error GoTo NoPhysicalSize
            Dim path1 As String = My.Application.Info.DirectoryPath
            Dim fullPath1 As String = path1 & "\PhysicalStockPrintSize.dll"
            Dim filePath1 As String = fullPath1
            If File.Exists(filePath1) Then
                Dim reader As System.IO.StreamReader
                Dim strLine1 As String
                reader = My.Computer.FileSystem.OpenTextFileReader(fullPath1)
                strLine1 = reader.ReadLine
                PageSizeTemplateComboBox.Text = strLine1
                reader.Close()
            End If
NoPhysicalSize:
        End If

        ' The viewer is hidden only after all fills and combo restores have run; nothing in this
        ' handler shows it again.
        ReportViewer3.Visible = False
    End Sub
End Class
