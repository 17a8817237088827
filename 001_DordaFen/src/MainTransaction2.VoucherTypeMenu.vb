' Handles three jobs on the transaction form. A discount-percentage box recomputes the pricing
' cells of every row in TransactionsTBLDataGridView and then calls CalculateTotals for the footer.
' Three print-mode radio buttons each overwrite a one-line text file in the application folder
' with a keyword naming the mode. A context menu picks the voucher type. Each menu handler refuses
' to run while the grid holds any row; otherwise it sets the title label, enables Timer1 and calls
' RefreshItems.
Imports System.IO
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies one percentage to every row and then refreshes the totals. There are two branches: a
    ''' nonzero percentage computes a discount per row, and zero clears the discount and falls back
    ''' to the undiscounted figures.
    ''' </summary>
    Private Sub DiscountPerTX_TextChanged(sender As Object, e As System.EventArgs) Handles DiscountPerTX.TextChanged
        ' Val reads only the leading number, so "12.5%" gives 12.5, while "abc" or an empty box
        ' gives 0 and drops to the zero branch below. The Focused test makes only the user's
        ' typing trigger a recalculation; text set by code while the box lacks focus leaves the
        ' grid alone.
        If Val(DiscountPerTX.Text) <> 0 And DiscountPerTX.Focused = True Then
            Dim p As Double = 0.0
            p = Val(DiscountPerTX.Text)
            Dim r As Integer = 0
            ' Every row gets the same percentage in cell 32. Each derived cell below is rebuilt
            ' from cells 27, 28, 31, 37, 39, 41, 43 and 50, so existing values in the derived
            ' cells do not matter.
            For r = 0 To TransactionsTBLDataGridView.RowCount - 1
                TransactionsTBLDataGridView.Rows(r).Cells(32).Value = Val(p)
                ' p is nonzero in this branch, so the discount amount in cell 33 is cell 31 times
                ' the percentage over 100. For example, 200 at 10% gives 20.
                If TransactionsTBLDataGridView.Rows(r).Cells(32).Value <> "0" Then TransactionsTBLDataGridView.Rows(r).Cells(33).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value * TransactionsTBLDataGridView.Rows(r).Cells(32).Value / 100  ''after Discount
                ''VAT Calculation
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    If TransactionsTBLDataGridView.Rows(r).Cells(27).Value = "0" Then
                        TransactionsTBLDataGridView.Rows(r).Cells(34).Value = "0"    ''Discount Price
                    Else
                        TransactionsTBLDataGridView.Rows(r).Cells(34).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value    ''Discount Price
                    End If
                End If
                ' Under GST, cell 34 is always the price less the discount, whatever the rate. For
                ' example, 200 − 20 = 180.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    TransactionsTBLDataGridView.Rows(r).Cells(34).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value   ''Discount Price
                End If
                ' Continuing the example with a 5% rate in cell 27: the tax price is 180 × 5 / 100
                ' = 9, and cell 36 is 180 + 9 = 189.
                TransactionsTBLDataGridView.Rows(r).Cells(35).Value = (TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(27).Value) / 100  ''Tax Price
                TransactionsTBLDataGridView.Rows(r).Cells(36).Value = (TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value) + TransactionsTBLDataGridView.Rows(r).Cells(35).Value   ''Discount Inclusive Price
                ' Each custom charge is cell 34 × cell 28 × its own rate / 100. With cell 28 = 3
                ' and a rate of 2 in cell 37, this gives 180 × 3 × 2 / 100 = 10.8. Cells 40, 42
                ' and 44 follow the same pattern with rates from cells 39, 41 and 43. None of the
                ' four enters the gross in cell 49.
                TransactionsTBLDataGridView.Rows(r).Cells(38).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(37).Value)) / 100)  ''CustomCharge1
                TransactionsTBLDataGridView.Rows(r).Cells(40).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(39).Value)) / 100)  ''CustomCharge2
                TransactionsTBLDataGridView.Rows(r).Cells(42).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(41).Value)) / 100)  ''CustomCharge3
                TransactionsTBLDataGridView.Rows(r).Cells(44).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(43).Value)) / 100)  ''CustomCharge4
                ' Row totals multiply the per-unit figures by cell 28. In the example, the total
                ' is 200 × 3 = 600, the total discount is 60, the taxable amount is 540 and the
                ' tax amount is 27.
                TransactionsTBLDataGridView.Rows(r).Cells(45).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value  ''Total
                TransactionsTBLDataGridView.Rows(r).Cells(46).Value = TransactionsTBLDataGridView.Rows(r).Cells(33).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value  ''Total Discount
                TransactionsTBLDataGridView.Rows(r).Cells(47).Value = TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Taxable Amount
                TransactionsTBLDataGridView.Rows(r).Cells(47).Value = TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Taxable Amount
                TransactionsTBLDataGridView.Rows(r).Cells(48).Value = TransactionsTBLDataGridView.Rows(r).Cells(35).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Tax Amount
                ' Gross is total − total discount + tax amount. In the example, 600 − 60 + 27 =
                ' 567.
                TransactionsTBLDataGridView.Rows(r).Cells(49).Value = (TransactionsTBLDataGridView.Rows(r).Cells(45).Value - TransactionsTBLDataGridView.Rows(r).Cells(46).Value) + TransactionsTBLDataGridView.Rows(r).Cells(48).Value  ''Gross Amount
                ' The without-tax price subtracts both cell 50 and the discount from cell 31,
                ' regardless of tax type. Cell 55 multiplies it by cell 28.
                TransactionsTBLDataGridView.Rows(r).Cells(54).Value = ((TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(50).Value) - TransactionsTBLDataGridView.Rows(r).Cells(33).Value)   ''Without Tax Price
                TransactionsTBLDataGridView.Rows(r).Cells(55).Value = TransactionsTBLDataGridView.Rows(r).Cells(54).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value ''without Tax Total
                ' Cell 107 receives the gross only when the taxable amount in cell 47 is 0, as
                ' with a zero-rate VAT row; otherwise it is set to 0.
                If TransactionsTBLDataGridView.Rows(r).Cells(47).Value = 0 Then
                    TransactionsTBLDataGridView.Rows(r).Cells(107).Value = TransactionsTBLDataGridView.Rows(r).Cells(49).Value    ''Total Amount
                Else
                    TransactionsTBLDataGridView.Rows(r).Cells(107).Value = 0    ''Total Amount
                End If
            Next
            ' Called once after the loop, so the footer totals reflect every row's new values
            ' together.
            CalculateTotals()
        End If
        ' Runs when the focused box reads as 0, including when it is blank or non-numeric. Every
        ' row is reset to no discount.
        If Val(DiscountPerTX.Text) = 0 And DiscountPerTX.Focused = True Then
            Dim p As Double = 0.0
            Dim r As Integer = 0
            For r = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Cells 32 and 33 are both zeroed first, so the rebuilt figures carry no leftover
                ' discount from an earlier percentage.
                TransactionsTBLDataGridView.Rows(r).Cells(32).Value = Val(p)
                TransactionsTBLDataGridView.Rows(r).Cells(33).Value = Val(p)
                ' Cell 32 was just set to 0, so this test fails and cell 33 stays 0.
                If TransactionsTBLDataGridView.Rows(r).Cells(32).Value <> "0" Then TransactionsTBLDataGridView.Rows(r).Cells(33).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value * TransactionsTBLDataGridView.Rows(r).Cells(32).Value / 100  ''after Discount
                ''VAT Calculation
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    ' Zero-rate VAT rows still get a discount price of "0" here. Under GST, cell
                    ' 34 becomes the full price from cell 31, e.g. 200.
                    If TransactionsTBLDataGridView.Rows(r).Cells(27).Value = "0" Then
                        TransactionsTBLDataGridView.Rows(r).Cells(34).Value = "0"    ''Discount Price
                    Else
                        TransactionsTBLDataGridView.Rows(r).Cells(34).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value    ''Discount Price
                    End If
                End If
                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    TransactionsTBLDataGridView.Rows(r).Cells(34).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value   ''Discount Price
                End If
                ' The formulas from here match the nonzero branch, but with cell 33 at 0. The
                ' total discount is therefore 0 and the gross equals cell 45 plus cell 48; in the
                ' example that is 600 + 30 = 630 at 5%.
                TransactionsTBLDataGridView.Rows(r).Cells(35).Value = (TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(27).Value) / 100  ''Tax Price
                TransactionsTBLDataGridView.Rows(r).Cells(36).Value = (TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(33).Value) + TransactionsTBLDataGridView.Rows(r).Cells(35).Value   ''Discount Inclusive Price
                TransactionsTBLDataGridView.Rows(r).Cells(38).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(37).Value)) / 100)  ''CustomCharge1
                TransactionsTBLDataGridView.Rows(r).Cells(40).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(39).Value)) / 100)  ''CustomCharge2
                TransactionsTBLDataGridView.Rows(r).Cells(42).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(41).Value)) / 100)  ''CustomCharge3
                TransactionsTBLDataGridView.Rows(r).Cells(44).Value = (((TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value) * (TransactionsTBLDataGridView.Rows(r).Cells(43).Value)) / 100)  ''CustomCharge4
                TransactionsTBLDataGridView.Rows(r).Cells(45).Value = TransactionsTBLDataGridView.Rows(r).Cells(31).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value  ''Total
                TransactionsTBLDataGridView.Rows(r).Cells(46).Value = TransactionsTBLDataGridView.Rows(r).Cells(33).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value  ''Total Discount
                TransactionsTBLDataGridView.Rows(r).Cells(47).Value = TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Taxable Amount
                TransactionsTBLDataGridView.Rows(r).Cells(47).Value = TransactionsTBLDataGridView.Rows(r).Cells(34).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Taxable Amount
                TransactionsTBLDataGridView.Rows(r).Cells(48).Value = TransactionsTBLDataGridView.Rows(r).Cells(35).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value    ''Tax Amount
                TransactionsTBLDataGridView.Rows(r).Cells(49).Value = (TransactionsTBLDataGridView.Rows(r).Cells(45).Value - TransactionsTBLDataGridView.Rows(r).Cells(46).Value) + TransactionsTBLDataGridView.Rows(r).Cells(48).Value  ''Gross Amount
                ''without Tax Calculation
                TransactionsTBLDataGridView.Rows(r).Cells(54).Value = ((TransactionsTBLDataGridView.Rows(r).Cells(31).Value - TransactionsTBLDataGridView.Rows(r).Cells(50).Value) - TransactionsTBLDataGridView.Rows(r).Cells(33).Value)
                TransactionsTBLDataGridView.Rows(r).Cells(55).Value = TransactionsTBLDataGridView.Rows(r).Cells(54).Value * TransactionsTBLDataGridView.Rows(r).Cells(28).Value ''without Tax Total
                ' Same rule as above: the gross goes to cell 107 only for rows whose taxable
                ' amount is 0.
                If TransactionsTBLDataGridView.Rows(r).Cells(47).Value = 0 Then
                    TransactionsTBLDataGridView.Rows(r).Cells(107).Value = TransactionsTBLDataGridView.Rows(r).Cells(49).Value    ''Total Amount
                Else
                    TransactionsTBLDataGridView.Rows(r).Cells(107).Value = 0    ''Total Amount
                End If
            Next
            ' Refreshes the footer after all rows are reset.
            CalculateTotals()
        End If
    End Sub

    ''' <summary>
    ''' Stores the direct-print mode and shows DesignModeChk only while this button is checked.
    ''' </summary>
    Private Sub RadioDirectPrint_CheckedChanged(sender As Object, e As EventArgs) Handles RadioDirectPrint.CheckedChanged
        If RadioDirectPrint.Checked = True Then
            DesignModeChk.Visible = True
        Else
            DesignModeChk.Visible = False
        End If
        ' Despite its extension, PrintTypes.dll in the application folder holds one line of plain
        ' text naming the chosen print mode.
        Dim PrintTypeDir As String = My.Application.Info.DirectoryPath
        Dim PrintTypeFile As String = PrintTypeDir & "\PrintTypes.dll"
        ' Deleting first means the append-mode writer starts on an empty file, so the file ends
        ' with exactly one line. The handler runs on every change of the checked state, with no
        ' test of Checked before writing.
        If IO.File.Exists(PrintTypeFile) Then IO.File.Delete(PrintTypeFile)
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(PrintTypeFile, True)
        sw.WriteLine("DirectPrint")
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes "WithoutPrint" to the same print-mode file, replacing its previous content. There is
    ''' no test of Checked, so unchecking also writes.
    ''' </summary>
    Private Sub RadioWithoutPrint_CheckedChanged(sender As Object, e As EventArgs) Handles RadioWithoutPrint.CheckedChanged
        Dim PrintTypeDir As String = My.Application.Info.DirectoryPath
        Dim PrintTypeFile As String = PrintTypeDir & "\PrintTypes.dll"
        If IO.File.Exists(PrintTypeFile) Then IO.File.Delete(PrintTypeFile)
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(PrintTypeFile, True)
        sw.WriteLine("WithoutPrint")
        sw.Close()
    End Sub

    ''' <summary>
    ''' Writes "ShowPrintPreview" to the same print-mode file, again on any change of the checked
    ''' state.
    ''' </summary>
    Private Sub RadioShowPrew_CheckedChanged(sender As Object, e As EventArgs) Handles RadioShowPrew.CheckedChanged
        Dim PrintTypeDir As String = My.Application.Info.DirectoryPath
        Dim PrintTypeFile As String = PrintTypeDir & "\PrintTypes.dll"
        If IO.File.Exists(PrintTypeFile) Then IO.File.Delete(PrintTypeFile)
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(PrintTypeFile, True)
        sw.WriteLine("ShowPrintPreview")
        sw.Close()
    End Sub

    ''' <summary>
    ''' Opens the voucher-type menu at the cursor's current screen position.
    ''' </summary>
    Private Sub TransactionsBtn_Click(sender As Object, e As EventArgs) Handles TransactionsBtn.Click
        ContextMenuStrip4.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Every voucher-type handler below follows one pattern. Only the title text differs: refuse
    ''' while the grid has rows, then set TittleHead, enable Timer1 and call RefreshItems under a
    ''' wait cursor.
    ''' </summary>
    Private Sub SalesOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesOrderToolStripMenuItem.Click
        ' RowCount is compared with the string "0" through numeric conversion, so any row at all,
        ' entered or loaded, blocks switching the voucher type.
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        ' The title is set before Timer1 and RefreshItems run, so anything they read from
        ' TittleHead already sees the new voucher type. The default cursor is restored only after
        ' RefreshItems returns.
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Sales Order"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Switches the form to "Sales" with the same empty-grid guard.
    ''' </summary>
    Private Sub SalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Sales"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Purchase" with the same empty-grid guard.
    ''' </summary>
    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Purchase"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Cash Memo" with the same empty-grid guard.
    ''' </summary>
    Private Sub CashMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashMemoToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Cash Memo"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Service Register" with the same empty-grid guard.
    ''' </summary>
    Private Sub ServiceRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceRegisterToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Service Register"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "POS" with the same empty-grid guard.
    ''' </summary>
    Private Sub POSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "POS"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Sales Return" with the same empty-grid guard.
    ''' </summary>
    Private Sub SalesReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Sales Return"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Local Purchase" with the same empty-grid guard.
    ''' </summary>
    Private Sub LocalPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalPurchaseToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Local Purchase"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Purchase Return" with the same empty-grid guard.
    ''' </summary>
    Private Sub PurchaseReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Purchase Return"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Quotation" with the same empty-grid guard.
    ''' </summary>
    Private Sub QuotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Quotation"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Purchase Order" with the same empty-grid guard.
    ''' </summary>
    Private Sub PurchaseOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Purchase Order"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Receipt Note" with the same empty-grid guard.
    ''' </summary>
    Private Sub ReceiptNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Receipt Note"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Delivery Note" with the same empty-grid guard.
    ''' </summary>
    Private Sub DeliveryNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Delivery Note"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Proforma Invoice" with the same empty-grid guard.
    ''' </summary>
    Private Sub ProformaInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProformaInvoiceToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Proforma Invoice"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Production" with the same empty-grid guard.
    ''' </summary>
    Private Sub ProductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductionToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Production"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Job Card" with the same empty-grid guard.
    ''' </summary>
    Private Sub JobCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobCardToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Job Card"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Stock Transfer" with the same empty-grid guard.
    ''' </summary>
    Private Sub StockTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Stock Transfer"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Location Transfer" with the same empty-grid guard.
    ''' </summary>
    Private Sub LocationTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocationTransferToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Location Transfer"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Switches the form to "Opening Stock" with the same empty-grid guard. This title text, like
    ''' the others, must match exactly wherever TittleHead is compared.
    ''' </summary>
    Private Sub OpeningStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockToolStripMenuItem.Click
        If TransactionsTBLDataGridView.RowCount <> "0" Then
            MsgBox("Cant access with entries.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        TittleHead.Text = "Opening Stock"
        Timer1.Enabled = True
        RefreshItems()
        Me.Cursor = Cursors.Default

    End Sub
End Class
