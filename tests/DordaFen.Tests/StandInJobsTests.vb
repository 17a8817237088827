' Jobs that end in the stand-ins of stubs/, run through the program's own forms: a barcode
' label (IDAutomation stand-in, ZXing), an Excel export (Excel stand-in, a real .xlsx) and the
' registration action, which stops at the program's own refusal.
Public Class StandInJobsTests
    Inherits ReportsData

    ' B27: classic home > Barcode Manager (001's BarcodeFrm3), barcode print of an item: the control
    ' draws the item's barcode, the program saves it as a picture and reopens it for the label, and
    ' previews the Standard label template with the item; the saved picture reads back as the
    ' item's barcode.
    <Fact>
    Public Sub B27_BarcodeManagerPrintsAnItemsLabel()
        Dim code = Unique("BC").Replace(" ", "").ToUpper()
        Exec("INSERT INTO ItemHeadTbl (ItemName, ItemCode, ItemBarcode, ItemUnit, ItemCategory, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass) VALUES (@n, @c, @c, 'Nos', 'General', 5, 9, 8, 10, 'Exempted')",
             "@n", "Label " & code, "@c", code)
        OpenMain()
        Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
        home.Bmanagebtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm3
        Assert.True(frm.Visible)
        frm.BarcodePrint.PerformClick()
        frm.ItemSearchModeComboBox.Text = "Barcode Scan"
        frm.SearchText2.Text = code
        Pump(0.3)
        Assert.Equal(1, frm.ItemHeadTblBindingSource.Count)
        ' On Mono the item's bound barcode box is not filled from the found row (its binding never
        ' activates); the user types the code there as well.
        frm.ItemBarcodeTextBox.Text = code
        frm.ComboBox2.Text = "Standard"
        frm.Button3.PerformClick()
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled))
        Assert.Empty(Messages)
        Assert.Empty(Errors)
        ' The picture the control saved, which the program reopened for the label.
        Dim saved = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location), "SavedBarcode.Jpeg")
        Using picture As New Drawing.Bitmap(saved)
            Dim result = New ZXing.BarcodeReader().Decode(picture)
            Assert.NotNull(result)
            Assert.Equal(code, result.Text)
        End Using
        Assert.NotNull(frm.PictureBox2.Image)
        Dim label = Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))
        Assert.Equal(code, label("ItemBarcode"))
        Assert.Equal("Label " & code, label("ItemName"))
        frm.Close()
    End Sub

    ' B27, Barcode Manager started from another folder (no Templates there) before any label was
    ' printed (no Barcode.dll): the form still finishes its load and lists the program's templates.
    <Fact>
    Public Sub B27_BarcodeManagerLoadsOutsideItsFolderBeforeAnyLabel()
        Dim saved = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location), "Barcode.dll")
        Dim old = If(IO.File.Exists(saved), IO.File.ReadAllBytes(saved), Nothing)
        Dim cwd = Environment.CurrentDirectory
        IO.File.Delete(saved)
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Unique("cwd").Replace(" ", ""))).FullName
        Try
            OpenMain()
            Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
            Assert.True(Pump(3, Function() home.Visible))
            If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
            Assert.Null(Record.Exception(Sub() home.Bmanagebtn.PerformClick()))
            Pump(1)
            Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm3
            Assert.True(frm.Visible)
            Assert.Equal("Item Name Search", frm.ItemSearchModeComboBox.Text)
            Assert.NotEmpty(frm.ComboBox2.Items)
            Assert.NotEmpty(frm.ComboBox1.Items)
            frm.Close()
        Finally
            Environment.CurrentDirectory = cwd
            If old IsNot Nothing Then IO.File.WriteAllBytes(saved, old)
        End Try
    End Sub

    ' B27, Batch Code Print before any batch label was printed (no BatchCode.dll, no
    ' BarcodeWidth.dll): the batch tab opens, each missing file leaving its box as it is.
    <Fact>
    Public Sub B27_BatchCodePrintOpensBeforeAnyBatchLabel()
        Dim dir = IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location)
        Dim files = {"BatchCode.dll", "BarcodeWidth.dll"}.Select(Function(f) IO.Path.Combine(dir, f)).ToArray()
        Dim saved = files.Select(Function(f) If(IO.File.Exists(f), IO.File.ReadAllBytes(f), Nothing)).ToArray()
        Array.ForEach(files, AddressOf IO.File.Delete)
        Try
            OpenMain()
            Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
            Assert.True(Pump(3, Function() home.Visible))
            If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
            home.Bmanagebtn.PerformClick()
            Pump(1)
            Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm3
            Assert.Null(Record.Exception(Sub() frm.BatchCodePrint.PerformClick()))
            Assert.Same(frm.TabPage2, frm.TabControl1.SelectedTab)
            frm.Close()
        Finally
            For i = 0 To files.Length - 1
                If saved(i) IsNot Nothing Then IO.File.WriteAllBytes(files(i), saved(i))
            Next
        End Try
    End Sub

    ' B27, Batch Code Print of a sales invoice's line (Voucher Search tab): the label encodes the
    ' line's batch code, not its barcode.
    <Fact>
    Public Sub B27_BatchLabelOfAnInvoiceLineEncodesItsBatchCode()
        Dim item = Unique("Batch Item"), batch = Unique("LOT").Replace(" ", "")
        Dim no = AddBill("Sales", "Sales", "Cash", item, Date.Today, 1D, 10D, 0D, 5D, batch:=batch)
        Exec("UPDATE TransactionsTBL SET MBarcode = @c WHERE MItemCode = @i", "@c", Unique("BC").Replace(" ", ""), "@i", item)
        OpenMain()
        Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
        home.Bmanagebtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm3
        frm.BatchCodePrint.PerformClick()
        frm.TabControl2.SelectedTab = frm.TabPage4
        ' On Mono the voucher combo, bound before the form has a binding context, stays empty; the
        ' voucher is put in as the user picks it.
        frm.ComboBox3.DataSource = Nothing
        frm.ComboBox3.Items.Add("Sales")
        frm.ComboBox3.SelectedIndex = 0
        frm.VcNoTxt.Text = CStr(no)
        frm.LoadBtn.PerformClick()
        Pump(0.3)
        Dim grid = frm.TransactionsTBLDataGridView
        grid.CurrentCell = grid.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        frm.ComboBox1.Text = "Standard"
        frm.Button1.PerformClick()
        Assert.Equal(batch, frm.txtDataToEncode.Text)
        Assert.True(Pump(10, Function() Not frm.Timer1.Enabled))
        frm.Close()
    End Sub

    ' F2 with Excel: the Receipt Report's To Excel writes the grid's visible columns through Excel
    ' (the stand-in) to the file chosen in the save dialog; the .xlsx holds the header row and the
    ' receipt.
    <Fact>
    Public Sub F2_ReceiptReportExportsToExcel()
        Dim main = OpenMain()
        Dim cash = Unique("XL Cash")
        Exec("INSERT INTO LedgerVoucherTBL (LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinAmount, LedSinUser) VALUES ('Receipt', 'Receipt', @b, 1, @d, 1, @l, 'Excel Customer', 75, @u)",
             "@b", Branch, "@d", Date.Today, "@l", cash, "@u", User)
        main.ReceiptReportToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.JournalReportFrm
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        frm.PartyCmb.Text = cash
        frm.ViewReport.PerformClick()
        Pump(10, Function() frm.LedgerVoucherTBLDataGridView.Rows.Count > 0)
        Dim grid = frm.LedgerVoucherTBLDataGridView
        Assert.Equal(1, grid.Rows.Count)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Unique("receipts").Replace(" ", "") & ".xlsx")
        Dim answered = AnswerSaveDialog(file)
        frm.ToExcel.PerformClick()
        answered.Stop()
        Pump(0.5)
        Assert.Contains("Export Successful!", Messages)
        Dim visible = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.Index).ToList()
        Dim sheet = MiniExcelLibs.MiniExcel.Query(file).Cast(Of IDictionary(Of String, Object))().Select(Function(r) r.Values.Select(Function(v) CStr(If(v, ""))).ToList()).ToList()
        IO.File.Delete(file)
        Assert.Equal(2, sheet.Count)
        Assert.Equal(visible.Select(Function(c) c.HeaderText), sheet(0))
        Assert.Equal(visible.Select(Function(c) If(grid.Rows(0).Cells(c.Index).Value, "").ToString()), sheet(1))
        Assert.Contains(cash, sheet(1))
        Assert.Contains("Excel Customer", sheet(1))
        frm.Close()
    End Sub

    ' B27 in 002: Tools > Barcode Manager opens the bulk label printer; on a fresh install none of
    ' its remembered settings files exists, and the form still opens with the barcode templates.
    <Fact>
    Public Sub B27_ToolsBarcodeManagerOpensWithoutSavedSettings()
        Dim main = OpenMain()
        For Each saved In {"Barcode.dll", "BarcodePageSize.dll", "BarcodePrinter.dll"}
            IO.File.Delete(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location), saved))
        Next
        main.BarcodeManagerToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BulkBarcodPrintFrm
        Assert.True(frm.Visible)
        Assert.Contains("Standard", frm.ComboBox2.Items.Cast(Of String)())
        frm.Close()
    End Sub

    ' A3: Registration > Register Application needs the vendor's site; with no internet here the
    ' program refuses with its own message and starts no registration tool.
    <Fact>
    Public Sub A3_RegisterApplicationRefusesWithoutInternet()
        Dim main = OpenMain()
        main.RegisterApplicationToolStripMenuItem.PerformClick()
        Pump(5, Function() Messages.Count > 0)
        Assert.Equal("Registration Required Internet. Your Computer not connected to the internet.", Assert.Single(Messages))
        Assert.True(main.Visible)
    End Sub

    ' Answers the next save-file dialog (Mono's own dialog form) with the given path, as a user types
    ' it into the file name box and clicks Save.
    Private Shared Function AnswerSaveDialog(path As String) As Timer
        Dim t As New Timer() With {.Interval = 200}
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim owner = f.GetType().GetFields(flags).Select(Function(x) x.GetValue(f)).OfType(Of SaveFileDialog)().FirstOrDefault()
                                   If owner Is Nothing Then Continue For
                                   t.Stop()
                                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = path
                                   DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' B27, Barcode Manager's barcode print with a label size typed, where the width and height
    ' settings files can't be written (a folder of each name stands in its place): both are
    ' skipped and the label is still laid out.
    <Fact>
    Public Sub B27_BarcodeManagerPrintsWhenItsSizeFilesCannotBeWritten()
        Dim code = Unique("BC").Replace(" ", "").ToUpper()
        Exec("INSERT INTO ItemHeadTbl (ItemName, ItemCode, ItemBarcode, ItemUnit, ItemCategory, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass) VALUES (@n, @c, @c, 'Nos', 'General', 5, 9, 8, 10, 'Exempted')",
             "@n", "Label " & code, "@c", code)
        Dim dir = IO.Path.GetDirectoryName(GetType(MdiMainFrm).Assembly.Location)
        Dim files = {"BarcodeWidth.dll", "BarcodeHeight.dll"}.Select(Function(f) IO.Path.Combine(dir, f)).ToArray()
        Dim saved = files.Select(Function(f) If(IO.File.Exists(f), IO.File.ReadAllBytes(f), Nothing)).ToArray()
        OpenMain()
        Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
        home.Bmanagebtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.BarcodeFrm3
        Try
            frm.BarcodePrint.PerformClick()
            frm.ItemSearchModeComboBox.Text = "Barcode Scan"
            frm.SearchText2.Text = code
            Pump(0.3)
            frm.ItemBarcodeTextBox.Text = code
            frm.ComboBox2.Text = "Standard"
            frm.PrintWidthTextBox.Text = "1.5"
            frm.PrintHeightTextBox.Text = "1"
            For Each f In files
                IO.File.Delete(f)
                IO.Directory.CreateDirectory(f)
            Next
            Assert.Null(Record.Exception(Sub() frm.Button3.PerformClick()))
            Assert.True(Pump(10, Function() Not frm.Timer1.Enabled))
            Assert.Equal(code, Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))("ItemBarcode"))
        Finally
            For i = 0 To files.Length - 1
                If IO.Directory.Exists(files(i)) Then IO.Directory.Delete(files(i))
                If saved(i) IsNot Nothing Then IO.File.WriteAllBytes(files(i), saved(i))
            Next
            frm.Close()
        End Try
    End Sub
End Class
