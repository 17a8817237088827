' The label forms and the item-wise column chooser, each opened the way a user opens it
' and made to do its one job: a unit-conversion label (BarcodeConversion), a voucher line's label
' (BarcodeFrm4), a batch-code label (BatchCodeFrm4), and the item-wise report's column choice
' (ItemWiseTransactonsShow).
Public Class BarcodeFormsTests
    Inherits ReportsData

    ' Head Creation > Unit Conversion, Print Barcode of an item's box: the conversion label form
    ' opens for the item and the box barcode, and its Show Preview lays the Standard conversion
    ' template out with the item.
    <Fact>
    Public Sub BarcodeConversion_PreviewsTheBoxLabel()
        Dim code = Unique("CV").Replace(" ", "")
        VExec("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemBatchStatus, ItemSection, ItemDescription) " &
              "VALUES (@p1, @p1, @p0, @p0, 'GOODS', 'Unit Conversion', 'Conversion Disabled', '<Default>', '<Default>', '<Default>', '<Default>', 10, 12, 11, 13, 'Disabled', '', '')", code, "Item " & code)
        VExec("INSERT INTO UnitConvertionHead (ConvItemCode, ConvMainUnit, ConvtedUnit, ConvUnitOfMessure, ConvCostPrice, ConvRetailPrice, ConvWholesalePrice, ConvMRP, ConvBarcode, ConvItemName) VALUES (@p0, 'BOX', 12, 'Nos', 96, 130, 120, 140, @p1, @p2)",
              code, code & "B", code & " BOX")
        Dim main = OpenMain()
        main.UnitConversionToolStripMenuItem.PerformClick()
        Dim list = Global.DordaFen.My.MyProject.Forms.UnitConversionList
        Assert.True(Pump(3, Function() list.Visible))
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        Assert.Equal(1, list.ItemHeadTblBindingSource.Count)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        Assert.True(Pump(3, Function() list.DataGridView1.Rows.Count = 1))
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows(0).Cells(1)
        Pump(0.3)
        ClickLink(list.PrintBarcode)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeConversion
        Assert.True(Pump(3, Function() frm.Visible))
        Assert.Equal(code, frm.ItemCodeTxt.Text)
        Assert.Equal(code & "B", frm.ConversionBarcodeTXT.Text)
        Assert.Equal(1, frm.UnitConvertionHeadBindingSource.Count)
        frm.ComboBox2.Text = "Standard"
        frm.PrintWidthTextBox.Text = "1.5"
        frm.PrintHeightTextBox.Text = "1"
        frm.Button3.PerformClick()
        Pump(1)
        Dim label = Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))
        Assert.Equal(code, label("ItemCode"))
        Assert.Equal(code, label("ItemBarcode"))
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("BarcodeConversion"))
        frm.Close()
        list.Close()
    End Sub

    ' Sales voucher, a line's context menu Barcode Print: the label form opens for the line's item
    ' with the line's quantity, and Show Preview lays the Standard barcode template out with it.
    <Fact>
    Public Sub BarcodeFrm4_PreviewsTheVoucherLinesLabel()
        Dim item = NewItem(30D, 50D)
        Dim code = CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", item).Rows(0)(0))
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher, item, 2D)
        voucher.BarcodePrintToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm4
        Assert.True(Pump(3, Function() frm.Visible))
        Assert.Equal(code, frm.ItemCodeTxt.Text)
        Assert.Equal(2D, CDec(frm.QtyTxt.Text))
        Assert.Equal(1, frm.ItemHeadTblBindingSource.Count)
        frm.ComboBox2.Text = "Standard"
        frm.PrintWidthTextBox.Text = "1.5"
        frm.PrintHeightTextBox.Text = "1"
        frm.Button3.PerformClick()
        Pump(1)
        Dim label = Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))
        Assert.Equal(code, label("ItemCode"))
        Assert.Equal(item, label("ItemName"))
        Assert.Equal(50D, CDec(label("ItemSaleRate")))
        Assert.Equal(50D, CDec(label("ItemRetailPlusTax")))
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("BarcodeFrm4"))
        frm.Close()
        voucher.Close()
    End Sub

    ' Head Creation > Batch Head, Print Barcode of an item's batch: the batch label form opens for
    ' the item and batch, and Show Preview lays the Standard batch-code template out with the item.
    <Fact>
    Public Sub BatchCodeFrm4_PreviewsTheBatchLabel()
        Dim code = Unique("BC").Replace(" ", ""), batch = Unique("B").Replace(" ", "")
        VExec("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemBatchStatus, ItemSection, ItemDescription) " &
              "VALUES (@p1, @p1, @p0, @p0, 'GOODS', 'Nos', 'Conversion Disabled', '<Default>', '<Default>', '<Default>', '<Default>', 10, 12, 11, 13, 'Enabled', '', '')", code, "Batch item " & code)
        VExec("INSERT INTO BatchHead (BatchCode, BatchItemCode, BatchItemName, BatchPackingDate, BatchExpiry, BatchCost, BatchRetail, BatchWholsale, BatchMRP, BatchLastCost, BatchLandingCost) VALUES (@p0, @p1, @p2, @p3, @p4, 10, 12, 11, 13, 10, 10)",
              batch, code, "Batch item " & code, New Date(2026, 1, 5), New Date(2027, 5, 31))
        Dim main = OpenMain()
        main.BatchHeadToolStripMenuItem.PerformClick()
        Dim list = Global.DordaFen.My.MyProject.Forms.BatchList
        Assert.True(Pump(3, Function() list.Visible))
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        Assert.Equal(1, list.ItemHeadTblBindingSource.Count)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        Assert.True(Pump(3, Function() list.BatchHeadBindingSource.Count = 1))
        list.BatchHeadDataGridView.CurrentCell = list.BatchHeadDataGridView.Rows(0).Cells(0)
        Pump(0.3)
        ClickLink(list.PrintBarcode)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BatchCodeFrm4
        Assert.True(Pump(3, Function() frm.Visible))
        Assert.Equal(code, frm.ItemCodeTxt.Text)
        Assert.Equal(batch, frm.BatchTxt.Text)
        Assert.Equal(1, frm.BatchHeadBindingSource.Count)
        Assert.Contains("Standard", frm.ComboBox2.Items.Cast(Of String)())
        frm.ComboBox2.Text = "Standard"
        frm.PrintWidthTextBox.Text = "1.5"
        frm.PrintHeightTextBox.Text = "1"
        frm.Button3.PerformClick()
        Pump(1)
        Dim label = Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))
        Assert.Equal(code, label("ItemCode"))
        Assert.Equal("Batch item " & code, label("ItemName"))
        Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("BatchCodeFrm4"))
        frm.Close()
        list.Close()
    End Sub

    ' Reports > Sales Report by item, the item's lines listed, Columns: the chooser shows the saved
    ' column choice; clearing Voucher Type hides that column of the open report, and Save & Close
    ' stores "Hide" for it.
    <Fact>
    Public Sub ItemWiseTransactonsShow_HidesAndSavesAReportColumn()
        ' The report's column settings row that a shipped database holds (all columns shown).
        Dim cols = String.Join(", ", {"iDate", "iBranch", "iVoucher", "iVoucherType", "iInvNo", "iParty", "iTaxNo", "iReference", "iPriceList", "iEmployee", "iMOP", "iUser", "iItemName", "iItemOthLang", "iItemCode", "iBarcode", "iModeOfItem", "iUnit", "iCategory", "iManufacturer", "iRack", "iSection", "iCountryOfOrigin", "iBatchCode", "iExpiryDate", "iTaxClass", "iTaxPer", "iQty", "iRate", "iDiscountPerPerItem", "iDiscountAmtPerItem", "iTaxableRatePerItem", "iTaxRatePerItem", "iTaxableRateWithTax", "iSGSTPer", "iSGSTAmt", "iCGSTPer", "iCGSTAmt", "iIGSTPer", "iIGSTAmt", "iCessPer", "iCessAmt", "iGrandTotal", "iDiscountTotal", "iTaxableTotal", "iTaxTotal", "iNetTotal", "iLineDescription", "iImportingStatus", "iCostRate", "iProfitPerqty", "iProfitTotal", "iProfitPer", "iFreeQty", "iFreeAmt", "iNonTaxableAmt", "iStockInHand"})
        VExec("IF NOT EXISTS (SELECT 1 FROM CLTraItmRpt) INSERT INTO CLTraItmRpt (" & cols & ") VALUES (" & String.Join(", ", Enumerable.Repeat("'Show'", 57)) & ")")
        Dim id = CInt(VTable("SELECT MIN(CLTID) FROM CLTraItmRpt").Rows(0)(0))
        VExec("UPDATE CLTraItmRpt SET iVoucherType = 'Show' WHERE CLTID = @p0", id)
        Dim main = OpenMain()
        Dim item = Unique("IWS Item")
        AddBill("Sales", "Sales", Unique("IWS Party"), item, Date.Today, 2D, 50D, 10D, 30D)
        Try
            main.SalesReportToolStripMenuItem.PerformClick()
            Dim selector = Global.DordaFen.My.MyProject.Forms.TransactionReportSelector
            Pump(1)
            selector.ListBox1.SelectedItem = "By Item"
            selector.SaveBtn.PerformClick()
            Dim report = Global.DordaFen.My.MyProject.Forms.ItemWiseTransactionReport
            Pump(3, Function() Not report.Timer1.Enabled)
            report.DateTimePicker1.Value = Date.Today
            report.DateTimePicker2.Value = Date.Today
            report.ItemCombo.Text = item
            report.Button3.PerformClick()
            Assert.True(Pump(3, Function() report.ColumnBtn.Visible))
            report.ColumnBtn.PerformClick()
            Dim frm = Global.DordaFen.My.MyProject.Forms.ItemWiseTransactonsShow
            Assert.True(Pump(3, Function() frm.Visible))
            Assert.True(frm.CheckBox4.Checked)
            Assert.True(report.TransactionsTBLDataGridView.Columns(3).Visible)
            frm.CheckBox4.Checked = False
            Assert.False(report.TransactionsTBLDataGridView.Columns(3).Visible)
            frm.Button35.PerformClick()
            Assert.True(Pump(3, Function() Not frm.Visible))
            Assert.Equal("Hide", CStr(VTable("SELECT iVoucherType FROM CLTraItmRpt WHERE CLTID = @p0", id).Rows(0)(0)))
            report.Close()
            selector.Close()
        Finally
            VExec("UPDATE CLTraItmRpt SET iVoucherType = 'Show' WHERE CLTID = @p0", id)
        End Try
    End Sub

    ' A link label has no PerformClick: this raises its LinkClicked as a click does.
    Private Shared Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ' Sales voucher, a line's Barcode Print, Show Preview where the page size and width settings
    ' files can't be written (a folder of each name stands in its place): both writes are skipped
    ' and the label is still laid out.
    <Fact>
    Public Sub BarcodeFrm4_PreviewsWhenItsSettingsFilesCannotBeWritten()
        Dim dir = IO.Path.GetDirectoryName(GetType(Global.DordaFen.BarcodeFrm4).Assembly.Location)
        Dim files = {"BarcodePageSize.dll", "BarcodeWidth.dll"}.Select(Function(f) IO.Path.Combine(dir, f)).ToArray()
        Dim saved = files.Select(Function(f) If(IO.File.Exists(f), IO.File.ReadAllBytes(f), Nothing)).ToArray()
        Dim item = NewItem(30D, 50D)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Try
            For Each f In files
                IO.File.Delete(f)
                IO.Directory.CreateDirectory(f)
            Next
            AddLine(voucher, item, 2D)
            voucher.BarcodePrintToolStripMenuItem.PerformClick()
            Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm4
            Assert.True(Pump(3, Function() frm.Visible))
            frm.ComboBox2.Text = "Standard"
            frm.PrintWidthTextBox.Text = "1.5"
            frm.PrintHeightTextBox.Text = "1"
            Assert.Null(Record.Exception(Sub() frm.Button3.PerformClick()))
            Pump(1)
            Assert.Equal(item, Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))("ItemName"))
            frm.Close()
        Finally
            For i = 0 To files.Length - 1
                If IO.Directory.Exists(files(i)) Then IO.Directory.Delete(files(i))
                If saved(i) IsNot Nothing Then IO.File.WriteAllBytes(files(i), saved(i))
            Next
            voucher.Close()
        End Try
    End Sub

    ' Sales voucher, a line's Barcode Print while the program runs from another start folder (a
    ' shortcut's): the label form lists the barcode templates beside the program.
    <Fact>
    Public Sub BarcodeFrm4_ListsTheTemplatesFromAnotherStartFolder()
        Dim item = NewItem(30D, 50D)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Dim startDir = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        AddLine(voucher, item, 2D)
        voucher.BarcodePrintToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm4
        Try
            Assert.True(Pump(3, Function() frm.Visible))
            Assert.Contains("Standard", frm.ComboBox2.Items.Cast(Of String)())
        Finally
            Environment.CurrentDirectory = startDir
            frm.Close()
            voucher.Close()
        End Try
    End Sub
End Class
