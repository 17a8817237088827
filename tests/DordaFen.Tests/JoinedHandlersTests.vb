' Jobs that start in the handler of a button, link or menu item, each run from the main window as
' a user runs it and its result read back.
Public Class JoinedHandlersTests
    Inherits ReportsData

    ''' <summary>
    ''' Shortens the application's default form instances, so each test reaches the forms the
    ''' program itself opens.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' LinkLabel has no PerformClick, so the protected OnLinkClicked is invoked through reflection
    ''' with the first link; it raises LinkClicked just as a user's click does.
    ''' </summary>
    Private Shared Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ' B6: the conversion label form's page size fills the label size, its timer shows the preview
    ' by itself, and X closes it.
    <Fact>
    Public Sub B6_ConversionLabelPreviewsByItselfAndXCloses()
        ' Spaces are removed because the code is also used as the barcode and is searched for
        ' verbatim.
        Dim code = Unique("CV").Replace(" ", "")
        VExec("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemBatchStatus, ItemSection, ItemDescription, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer) " &
              "VALUES (@p1, @p1, @p0, @p0, 'GOODS', 'Unit Conversion', 'Conversion Disabled', '<Default>', '<Default>', '<Default>', '<Default>', 10, 12, 11, 13, 'Disabled', '', '', 0, 0, 0)", code, "Item " & code)
        ' One BOX conversion of 12 is stored, so the item's conversion list below holds exactly
        ' one row.
        VExec("INSERT INTO UnitConvertionHead (ConvItemCode, ConvMainUnit, ConvtedUnit, ConvUnitOfMessure, ConvCostPrice, ConvRetailPrice, ConvWholesalePrice, ConvMRP, ConvBarcode, ConvItemName) VALUES (@p0, 'BOX', 12, 'Nos', 96, 130, 120, 140, @p1, @p2)", code, code & "B", code & " BOX")
        Dim main = OpenMain()
        main.UnitConversionToolStripMenuItem.PerformClick()
        Dim list = Forms.UnitConversionList
        Pump(1)
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        ' Selecting the item row loads its conversions into DataGridView1, which is polled for the
        ' single BOX row.
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        Assert.True(Pump(3, Function() list.DataGridView1.Rows.Count = 1))
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows(0).Cells(1)
        ClickLink(list.PrintBarcode)
        Dim frm = Forms.BarcodeConversion
        ' Choosing the page size template fills the print width, checked at once as 1.5.
        frm.PageSizeTemplateComboBox.Text = "Barcode 1.5 x 1"
        Assert.Equal("1.5", frm.PrintWidthTextBox.Text)
        frm.ComboBox2.Text = "Standard"
        ' Choosing a template starts Timer1, which builds the preview without a further click; its
        ' stopping marks the preview as done.
        Assert.True(Pump(5, Function() Not frm.Timer1.Enabled))
        ' The preview's Items data set must hold one row, and it must carry this item's code.
        Assert.Equal(code, Assert.Single(Exported(frm.ReportViewer3.LocalReport, "Items"))("ItemCode"))
        ' Button4 is the form's X; a closed form is disposed, which is asserted rather than its
        ' visibility.
        frm.Button4.PerformClick()
        Pump(0.5)
        Assert.True(frm.IsDisposed)
        list.Close()
    End Sub

    ' H1: TAX > TAX Report: the VAT return lists the output categories with the sale's amount and tax.
    <Fact>
    Public Sub H1_VatReturnListsTheCategoryWithTheSalesTax()
        ' A random day within 3000 days of a fixed start makes the one-day report window unlikely
        ' to pick up rows from other runs.
        Dim day = New Date(2001, 1, 1).AddDays(New Random().Next(3000))
        Dim party = Unique("H1 Party")
        ' AddBill is given quantity 2 and rate 50, and the report is expected to show 100 as the
        ' category amount and 10 as its tax.
        AddBill("Sales", "Sales", party, Unique("H1 Item"), day, 2D, 50D, 10D, 30D)
        ' The bill's lines are tagged with the category through the party name, which is unique to
        ' this test.
        Exec("UPDATE TransactionsTBL SET MTAXCatShortNo = 'Standard Rated Sales' WHERE MParty = @p", "@p", party)
        ' The category row is added only when missing, so repeated runs on the same database do
        ' not add a second one.
        Exec("IF NOT EXISTS (SELECT 1 FROM TaxCategoryHead WHERE TAXCatShorName = 'Standard Rated Sales') INSERT INTO TaxCategoryHead (TAXCatShorName, TAXCatDiscription, TAXCatShortNo, TAXCatCountry, TAXCatSorting) VALUES ('Standard Rated Sales', 'Standard Rated Sales', 'OUTPUT', 'Bahrain', '1')")
        Dim main = OpenMain()
        main.TAXReportToolStripMenuItem.PerformClick()
        Dim frm = Forms.TaxFrm
        Pump(1)
        ' The branch box starts on the logged-in branch, which is also the branch AddBill wrote
        ' to.
        Assert.Equal(Branch, frm.BranchCmb.Text)
        frm.DateTimePicker1.Value = day
        frm.DateTimePicker2.Value = day
        frm.ViewReport.PerformClick()
        Pump(0.5)
        ' The report writes its totals into the form's TaxCategoryHead table, so the result is
        ' read from that table and not from the grid.
        Dim row = frm.DordaFenDBDataSet.TaxCategoryHead.First(Function(r) r.TAXCatShorName = "Standard Rated Sales")
        Assert.Equal(100D, CDec(row("TAXCATAmount")))
        Assert.Equal(10D, CDec(row("TAXCATVatAmt")))
        frm.Close()
    End Sub

    ' Voucher options (voucher menu > Voucher Options): its defaults saved for the voucher, then a
    ' line is added on the voucher (Add reads the compulsory-employee option).
    <Fact>
    Public Sub VoucherOptionsAreSavedAndALineIsAddedWithThem()
        Dim item = NewItem(30D, 50D)
        EnsureCompany()
        ' A NULL setting is stored first, so the later "No" can only come from Default and Save on
        ' the options form.
        VExec("UPDATE VoucherSettingTBL SET CompulsoryEmployeeSelect = NULL WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Dim voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        voucher.VoucherOptionsToolStripMenuItem.PerformClick()
        Dim opts = Forms.VoucherOptionsFrm
        Assert.True(Pump(3, Function() opts.Visible))
        ' The options form binds one settings row, that of the open voucher.
        Assert.Equal(1, opts.VoucherSettingTBLBindingSource.Count)
        opts.VcSettingDefault.PerformClick()
        opts.VcSettingSave.PerformClick()
        Pump(0.5)
        opts.Close()
        Assert.Equal("No", VTable("SELECT CompulsoryEmployeeSelect FROM VoucherSettingTBL WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch).Rows(0)(0))
        ' A fresh voucher is opened so that Add reads the settings just saved.
        voucher = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        AddLine(voucher, item, 1D)
        ' One grid row shows that Add accepted the line with the compulsory-employee option set to
        ' "No".
        Assert.Equal(1, voucher.TransactionsTBLDataGridView.RowCount)
        voucher.Close()
    End Sub

    ' H4: TAX > E-Invoice opens on this month's invoices; loaded, the search narrows the list.
    <Fact>
    Public Sub H4_EInvoiceListLoadsThisMonthsInvoices()
        Dim no = Unique("INV")
        Dim first = New Date(Date.Today.Year, Date.Today.Month, 1)
        ' The invoice is dated the first of the current month, the day the list's From date starts
        ' on, so a default load includes it.
        Exec("INSERT INTO E_Invoice_Header_V1 (InvoiceUUID, RevisionNo, SourceCompanyKey, SourceBranchKey, SourceDocumentType, SourceInvoiceKey, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber, CreatedUtc, InvoiceNumber, IssueDate, IssueTime, InvoiceTypeCode, TransactionTypeCode, DocumentCurrencyCode, CustomizationID, ProfileID, TaxScheme, SupplierLegalName, SupplierIdentifier, SupplierIdentifierScheme, SupplierStreet, SupplierBlock, SupplierBuilding, SupplierRoom, SupplierCity, SupplierCountryCode, DocumentDiscountAmount, DocumentChargeAmount, LineNetTotal, TaxExclusiveTotal, VATTotal, TaxInclusiveTotal, PrepaidAmount, PayableRoundingAmount, PayableAmount, IssueUtcOffsetMinutes) " &
             "VALUES (NEWID(), 1, 'Co', 'Main', 'Sales', @n, @b, 'Sales', 'POS', 1, @d, @n, @d, '10:00:00', '388', '0100000000', 'BHD', 'version1.0.0', 'version1.0.0', 'VAT', 'Co', '1', 'CR', 'S', 'B', 'B', 'R', 'Manama', 'BH', 0, 0, 100, 100, 10, 110, 0, 0, 110, 180)",
             "@n", no, "@b", Branch, "@d", first)
        Dim main = OpenMain()
        main.ToolStripMenuItem4.PerformClick()
        Dim frm = Forms.E_Invoice_MainFrm
        Pump(0.5)
        ' The From date's default is checked before loading, since the invoice is only found if
        ' the list starts there.
        Assert.Equal(first, frm.FromDatePicker.Value.Date)
        frm.LoadInvoicesButton.PerformClick()
        ' The group box title changes to "Saved invoices" once loading ends; it is polled for up
        ' to 10 seconds.
        Assert.True(Pump(10, Function() frm.InvoicesGroupBox.Text.StartsWith("Saved invoices")))
        frm.SearchTextBox.Text = no
        Pump(0.3)
        ' The search text filters the binding source, which must keep only the invoice with this
        ' number.
        Assert.Equal(no, Assert.Single(frm.E_Invoice_Header_V1BindingSource.List.Cast(Of DataRowView)())("InvoiceNumber"))
        frm.Close()
    End Sub

    ' The classic home's voucher search: text that names no voucher opens nothing on Open and the
    ' box is cleared.
    <Fact>
    Public Sub HomeVoucherSearchWithoutMatchOpensNothing()
        OpenMain()
        Dim home = Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        ' A unique text cannot match any voucher name.
        home.SearchText2.Text = Unique("NoVoucher")
        home.Button18.PerformClick()
        ' Open is expected to clear the box and to raise no errors.
        Assert.Equal("", home.SearchText2.Text)
        Assert.Empty(Errors)
    End Sub

    ' J6: the classic home's WIP button opens the WIP dashboard, which lists a category's stages; a
    ' job's stage cell opens the stage update, where the job is moved to the next stage with a note.
    <Fact>
    Public Sub J6_WipDashboardOpensFromTheHomeAndMovesAJobsStage()
        Dim category = Unique("WIP")
        Exec("INSERT INTO WIPCategoryHead (WIPCategory) VALUES (@c)", "@c", category)
        ' Two stages are sorted Cutting before Sewing; the job starts in Cutting, and Sewing is
        ' the stage it is moved to.
        Exec("INSERT INTO WIPStages (WIPStage, SortOrder, WIPCategory) VALUES ('Cutting', 1, @c), ('Sewing', 2, @c)", "@c", category)
        ' A random job number in 100000–899999 keeps the job apart from other jobs in the same
        ' branch.
        Dim no = New Random().Next(100000, 900000)
        Exec("INSERT INTO ProjectHead (ProjVcNo, ProjBranch, ProjectDescription, ProjectCustomer, ProjectStatus, ProjectWIPCategory) VALUES (@n, @b, 'Coat', 'Rahim', 'Cutting', @c)", "@n", no, "@b", Branch, "@c", category)
        OpenMain()
        Dim home = Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        ' ToolBtn2 shows Panel1 when hidden, because WipBtn is on that panel; opening the
        ' dashboard hides the panel again, as asserted.
        If Not home.Panel1.Visible Then home.ToolBtn2.PerformClick()
        home.WipBtn.PerformClick()
        Dim frm = Forms.WIP_Dashboard
        Assert.True(Pump(2, Function() frm.Visible))
        Assert.False(home.Panel1.Visible)
        frm.ComboBox1.Text = category
        Pump(0.3)
        ' The stage list is sorted before comparing, so the test does not depend on the grid's
        ' order.
        Assert.Equal({"Cutting", "Sewing"}, frm.WIPStagesBindingSource.List.Cast(Of DataRowView)().Select(Function(r) CStr(r("WIPStage"))).OrderBy(Function(s) s))
        ' Selecting the Cutting stage loads that stage's jobs into the job grid.
        frm.WIPStagesDataGridView.CurrentCell = frm.WIPStagesDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Cutting").Cells(0)
        Pump(0.3)
        Dim job = frm.ProjectHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(no))
        frm.ProjectHeadDataGridView.CurrentCell = job.Cells(8)
        ' The stage update opens modal from the job's stage cell: the user picks the next stage in
        ' its list and saves.
        Dim stages As String() = Nothing
        ' The stage update opens modally, so the cell click below does not return until it closes;
        ' this timer ticks inside the dialog's message loop and acts for the user.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dlg = Forms.Wip_Stage_Update
                                   ' Ticks before the dialog is shown do nothing; the first tick
                                   ' that finds it visible stops the timer so the dialog is
                                   ' handled once.
                                   If Not dlg.Visible Then Return
                                   timer.Stop()
                                   stages = dlg.WIPStagesDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
                                   Dim sewing = dlg.WIPStagesDataGridView.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = "Sewing")
                                   ' Sewing is chosen only if listed; otherwise the save runs on
                                   ' the current stage and the status check below fails.
                                   If sewing IsNot Nothing Then dlg.WIPStagesDataGridView.CurrentCell = sewing.Cells(0)
                                   dlg.SaveAndNew.PerformClick()
                                   ' The dialog is closed if saving left it open, so the modal
                                   ' call returns and the test goes on.
                                   If dlg.Visible Then dlg.Close()
                               End Sub
        timer.Start()
        ' OnCellContentClick is invoked through reflection on cell 8 of the job's row, raising
        ' CellContentClick as a click on the stage cell does.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.ProjectHeadDataGridView, {New DataGridViewCellEventArgs(8, job.Index)})
        ' stages is read only after the modal call returns, by which time the timer has filled it.
        Assert.Equal({"Cutting", "Sewing"}, stages)
        Assert.Empty(Messages)
        ' The job's status and the note's details must both show the new stage.
        Assert.Equal("Sewing", Scalar("SELECT ProjectStatus FROM ProjectHead WHERE ProjVcNo = @n", "@n", no))
        Assert.Equal("Sewing", Scalar("SELECT WIPNoteDetails FROM WIPNotes WHERE WIPNoteNo = @n AND WIPNoteAction = 'Stage Updated' AND WIPNoteBranch = @b", "@n", CStr(no), "@b", Branch))
        frm.Close()
    End Sub

    ' J6: Edit on the WIP dashboard opens the job in the project editor, also a job whose optional
    ' fields (job ref, contact, address, dates, custom fields) are empty in the database.
    <Fact>
    Public Sub J6_WipDashboardEditOpensAJobWithEmptyFields()
        Dim category = Unique("WIP")
        Exec("INSERT INTO WIPCategoryHead (WIPCategory) VALUES (@c)", "@c", category)
        Exec("INSERT INTO WIPStages (WIPStage, SortOrder, WIPCategory) VALUES ('Cutting', 1, @c)", "@c", category)
        Dim no = New Random().Next(100000, 900000)
        Exec("INSERT INTO ProjectHead (ProjVcNo, ProjBranch, ProjectDescription, ProjectCustomer, ProjectStatus, ProjectWIPCategory) VALUES (@n, @b, 'Coat', 'Rahim', 'Cutting', @c)", "@n", no, "@b", Branch, "@c", category)
        OpenMain()
        Dim home = Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        If Not home.Panel1.Visible Then home.ToolBtn2.PerformClick()
        home.WipBtn.PerformClick()
        Dim frm = Forms.WIP_Dashboard
        Assert.True(Pump(2, Function() frm.Visible))
        frm.ComboBox1.Text = category
        Pump(0.3)
        frm.WIPStagesDataGridView.CurrentCell = frm.WIPStagesDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Cutting").Cells(0)
        Pump(0.3)
        ' Cell 2 of the job's row is made current, which gives Edit its job.
        frm.ProjectHeadDataGridView.CurrentCell = frm.ProjectHeadDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(no)).Cells(2)
        frm.EditBtn.PerformClick()
        Dim edit = Forms.EditProject
        Assert.True(Pump(2, Function() edit.Visible))
        Assert.Equal(CStr(no), edit.ProjectNoTxt.Text)
        Assert.Equal("Coat", edit.ProjectNameTxt.Text)
        Assert.Equal("Rahim", edit.CustomerNameTxt.Text)
        ' The job ref and custom field 5 are NULL in the database and must show as empty text.
        Assert.Equal("", edit.JobRefNoTXT.Text)
        Assert.Equal("", edit.Custom5Txt.Text)
        edit.Close()
        frm.Close()
    End Sub

    ' K3: Settings > Application Settings > FTP opens the FTP settings, which save into FTP_Tbl.
    <Fact>
    Public Sub K3_FtpSettingsOpenFromApplicationSettingsAndSave()
        ' FTP settings are looked up in an existing row, so one with empty values is added when
        ' the table is empty.
        Exec("IF NOT EXISTS (SELECT 1 FROM FTP_Tbl) INSERT INTO FTP_Tbl (FTPHost, FTPPort, FTPUsername, FTPPassword, BaseFolder) VALUES ('', 21, '', '', '')")
        Dim user = Unique("ftp").Replace(" ", "")
        Dim main = OpenMain()
        main.ApplicationSettingsToolStripMenuItem.PerformClick()
        Dim settings = Forms.ApplicationSettingsFrm
        Pump(1)
        settings.TabControl1.SelectedTab = settings.TabPage3
        settings.FTP_Btn.PerformClick()
        Dim cfg = Forms.FtpConnectFrm
        Assert.True(Pump(2, Function() cfg.Visible))
        Type(cfg.FTPHostTextBox, "ftp://127.0.0.1:1/")
        Type(cfg.FTPUsernameTextBox, user)
        cfg.Save_Btn.PerformClick()
        ' The row is found by the unique user name, which shows Save wrote what was typed.
        Assert.Equal("ftp://127.0.0.1:1/", Scalar("SELECT FTPHost FROM FTP_Tbl WHERE FTPUsername = @u", "@u", user))
        settings.Close()
    End Sub

    ' I5: the KOT screen's Settings tab opens the tables and counters, where two tables are added.
    <Fact>
    Public Sub I5_TwoKotTablesAreMade()
        ' Two unique identifiers are added as dine-in tables in the logged-in branch.
        Dim tables = {Unique("T"), Unique("T")}
        Dim main = OpenMain()
        main.ItemsearchToolStripMenuItem.PerformClick()
        Dim kot = Forms.KOT_OrderTaking
        Pump(1)
        kot.TabControl1.SelectedTab = kot.SettingsTab
        Pump(0.3)
        kot.SectionBtn.PerformClick()
        Dim frm = Forms.KOT_OrderSectionFrm
        Assert.True(Pump(2, Function() frm.Visible))
        frm.BranchCmb.Text = Branch
        frm.OrderTypeCmb.Text = "DINE IN"
        ' NextBtn moves to the step where the price list and table identifiers are entered.
        frm.NextBtn.PerformClick()
        frm.PriceListCmb.Text = "Retail Price"
        For Each t In tables
            frm.IdendifierTXT.Text = t
            ' Each pass sets a new identifier before adding, so the two tables get different
            ' names.
            frm.AddDineinBtn2.PerformClick()
        Next
        Pump(0.3)
        ' No message may be shown, and exactly the two tables must be stored under this order type
        ' and branch.
        Assert.Empty(Messages)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM KOT_OrderSectionHead WHERE Idendifier IN (@a, @b) AND OrderType = 'DINE IN' AND Branch = @br", "@a", tables(0), "@b", tables(1), "@br", Branch)))
        frm.Close()
        kot.Close()
    End Sub

    ' B11: Branch Head > New: the country list link opens the country list in the main window.
    <Fact>
    Public Sub B11_CountryListLinkOpensTheCountryList()
        Dim main = OpenMain()
        main.BranchHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Forms.BranchesFrm
        list.NewBtn.PerformClick()
        Pump(1)
        ' New opens the NewBranch form, whose LinkLabel2 opens the country list.
        Dim frm = Forms.NewBranch
        ClickLink(frm.LinkLabel2)
        Pump(0.5)
        Dim countries = Forms.UpdateCountryListFrm
        Assert.True(countries.Visible)
        ' The country list opens as a child of the main window, and the branch form is disposed.
        Assert.Same(main, countries.MdiParent)
        Assert.True(frm.IsDisposed)
        ' The list loads every row of CountryListTBL into its data set.
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM CountryListTBL")), countries.DordaFenDBDataSet.CountryListTBL.Rows.Count)
        countries.Close()
        list.Close()
    End Sub

    ' F1: the bill-wise sales report's To Excel writes the listed bills to the .xlsx chosen.
    <Fact>
    Public Sub F1_BillWiseReportToExcelWritesTheBills()
        ' Names the 44 bill-wise column settings; the VALUES list below repeats 'Show' 44 times,
        ' one for each.
        Dim cols = String.Join(", ", {"SDate", "SVoucher", "SVoucherType", "SBranch", "SDestBranch", "SInvNo", "SParty", "STaxNo", "SReference", "SPriceList", "SEmployee", "SUser", "STotalQty", "SGrandTotal", "SDiscount", "STaxableAmt", "SNonTaxableAmt", "STax", "SNetAmount", "SMOP", "SMOPCashAC", "SMOPCashAmt", "SMOPBankAC", "SMOPBankAmt", "SMOPCreditAC", "SMOPCreditAmt", "SExtraAccount", "SExtraACDetails", "SExtraAccAmt", "SNetMinExtraAcc", "SNarration", "SImportingStatus", "SSGST", "SCGST", "SIGST", "SCess", "SPartyState", "SStateCode", "STransactionType", "SBusinessType", "SPrifit", "iSProfitPer", "iSFreeQty", "iSFreeAmt"})
        ' The bill-wise column settings row a shipped database holds (all columns shown).
        VExec("IF NOT EXISTS (SELECT 1 FROM CLTraSingleRpt) INSERT INTO CLTraSingleRpt (" & cols & ") VALUES (" & String.Join(", ", Enumerable.Repeat("'Show'", 44)) & ")")
        Dim main = OpenMain()
        Dim party = Unique("XL Party")
        AddBill("Sales", "Sales", party, Unique("XL Item"), Date.Today, 2D, 50D, 10D, 30D)
        main.SalesReportToolStripMenuItem.PerformClick()
        Dim selector = Forms.TransactionReportSelector
        Pump(1)
        selector.ListBox2.SelectedItem = "By Party"
        selector.SaveAndNew.PerformClick()
        Dim frm = Forms.BillWiseTransactionReport
        ' Timer1 is awaited off so the report's own loading ends before the filters are set.
        Pump(2, Function() Not frm.Timer1.Enabled)
        frm.DateTimePicker1.Value = Date.Today
        frm.DateTimePicker2.Value = Date.Today
        frm.PartyCombo.Text = party
        frm.Button3.PerformClick()
        Pump(1)
        ' The workbook goes to a new file in the temp folder and is deleted after it is read.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        ' The answering timer is started before ToExcel, because the save dialog is modal and
        ' ToExcel does not return until it closes.
        Dim answered = AnswerSaveDialog(file)
        frm.ToExcel.PerformClick()
        ' Stopping the timer keeps it from acting on a later form if no dialog appeared.
        answered.Stop()
        Assert.Contains("Export Successful!", Messages)
        ' Query without a header row returns every sheet row, the header included.
        Dim sheet = MiniExcelLibs.MiniExcel.Query(file).Cast(Of IDictionary(Of String, Object))().ToList()
        IO.File.Delete(file)
        ' Two rows are the column header and the single bill; the party is looked for in the bill
        ' row, sheet(1).
        Assert.Equal(2, sheet.Count)
        Assert.Contains(party, sheet(1).Values.Select(Function(v) CStr(If(v, ""))))
        frm.Close()
        selector.Close()
    End Sub

    ' Answers the next save dialog with the path, as a user types it and clicks Save.
    Private Shared Function AnswerSaveDialog(path As String) As Timer
        Dim t As New Timer() With {.Interval = 200}
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        AddHandler t.Tick, Sub()
                               ' Each open form's non-public fields are scanned for a
                               ' SaveFileDialog, the one waiting for an answer.
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim owner = f.GetType().GetFields(flags).Select(Function(x) x.GetValue(f)).OfType(Of SaveFileDialog)().FirstOrDefault()
                                   If owner Is Nothing Then Continue For
                                   ' The timer is stopped before the dialog is answered so later
                                   ' ticks do not answer again.
                                   t.Stop()
                                   ' The path is written into the dialog's file name box and its
                                   ' Save button clicked, both reached through FileDialog's
                                   ' private fields.
                                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = path
                                   DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' A5: after Switch User the new user's permissions apply: a user blocked from the statement of
    ' accounts is refused it.
    <Fact>
    Public Sub A5_SwitchedUsersPermissionsApply()
        Dim main = OpenMain()
        Dim nextUser = Unique("clerk").Replace(" ", "")
        ' The new user logs in with password pw from any computer into all branches, so the login
        ' is not refused and only the block is tested.
        Exec("INSERT INTO UserAcc2 (UserName, Password, UserRoll, UsrBranch, AllowedPC, BranchAccess) VALUES (@u, 'pw', 'User', @b, 'Allow to login any computer', 'All Branches')", "@u", nextUser, "@b", Branch)
        ' Viewing Statement Of Accounts is blocked for this user.
        Exec("INSERT INTO UsrPrmiss (PerUserName, PVoucher, PView) VALUES (@u, 'Statement Of Accounts', 'Block')", "@u", nextUser)
        main.SwitchUserToolStripMenuItem.PerformClick()
        Dim relogin = Forms.ReLoginFrm
        Assert.True(Pump(3, Function() relogin.Visible))
        Try
            relogin.TextBox1.Text = nextUser
            relogin.TextBox2.Text = "pw"
            relogin.LoginBTN.PerformClick()
            Pump(0.5)
            ' Messages are cleared after the login so the refusal is the only message checked.
            Messages.Clear()
            main.AccountHeadReportToolStripMenuItem.PerformClick()
            Pump(0.5)
            Assert.Contains("User permission denied.", Messages)
        Finally
            ' Finally closes the login form if it is still open, so a failed login does not leave
            ' it over the next test.
            If Not relogin.IsDisposed Then relogin.Close()
        End Try
    End Sub
    ' H1: on the VAT return, a payment category's view lists the category's payments of the period
    ' through the chosen template, under the category's title.
    <Fact>
    Public Sub H1_VatReturnPaymentCategoryPreviewsItsPayments()
        Dim day = New Date(2001, 1, 1).AddDays(New Random().Next(3000))
        Dim ledger = Unique("H1 Expense")
        ' A payment of 40 from Cash to a unique ledger, tagged Standard Rated Domestic, on a
        ' random day, is the category's only payment in that day's window.
        Exec("INSERT INTO LedgerVoucherTBL (LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinAmount, LedSinUser, LedTAXCatShortNo) VALUES ('Payment', 'Payment', @b, 1, @d, 1, @l, 'Cash', 40, @u, 'Standard Rated Domestic')",
             "@b", Branch, "@d", day, "@l", ledger, "@u", User)
        Dim main = OpenMain()
        main.TAXReportToolStripMenuItem.PerformClick()
        Dim frm = Forms.TaxFrm
        Pump(1)
        frm.DateTimePicker1.Value = day
        frm.DateTimePicker2.Value = day
        frm.ViewReport.PerformClick()
        Pump(0.5)
        ' DataGridView2 lists the payment categories; the row is found by the name in its first
        ' cell.
        Dim row = frm.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Standard Rated Domestic")
        frm.DataGridView2.CurrentCell = row.Cells(0)
        frm.pvtemplatescmb.Text = "Standard"
        ' OnCellContentClick is invoked on the ViewPY column of that row, raising CellContentClick
        ' as a click does.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.DataGridView2, {New DataGridViewCellEventArgs(frm.DataGridView2.Columns("ViewPY").Index, row.Index)})
        Pump(1)
        Assert.Empty(Messages)
        ' The title is the category's name followed by Payments.
        Assert.Equal("Standard Rated Domestic Payments", frm.pvtittle.Text)
        ' The report's Table data set must hold this payment only, identified by its debit ledger.
        Assert.Equal(ledger, CStr(Assert.Single(Exported(frm.ReportViewer2.LocalReport, "Table"))("LedSinDebitLedger")))
        frm.Close()
    End Sub

    ' H1: a branch whose name holds an apostrophe gets its VAT return and its payment category's view.
    <Fact>
    Public Sub H1_VatReturnPaymentViewOfABranchWithAnApostrophe()
        Dim day = New Date(2001, 1, 1).AddDays(New Random().Next(3000))
        Dim ledger = Unique("H1 Expense")
        ' The branch name holds an apostrophe, and the test checks the report and its view still
        ' work for it.
        Dim shop = Unique("H1 O'Hara")
        Exec("INSERT INTO BranchHeadTbl (BranchName) VALUES (@b)", "@b", shop)
        Exec("INSERT INTO LedgerVoucherTBL (LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinAmount, LedSinUser, LedTAXCatShortNo) VALUES ('Payment', 'Payment', @b, 1, @d, 1, @l, 'Cash', 40, @u, 'Standard Rated Domestic')",
             "@b", shop, "@d", day, "@l", ledger, "@u", User)
        Dim main = OpenMain()
        main.TAXReportToolStripMenuItem.PerformClick()
        Dim frm = Forms.TaxFrm
        Pump(1)
        ' FindStringExact selects the new branch by its full name in the branch box.
        frm.BranchCmb.SelectedIndex = frm.BranchCmb.FindStringExact(shop)
        frm.DateTimePicker1.Value = day
        frm.DateTimePicker2.Value = day
        frm.ViewReport.PerformClick()
        Pump(0.5)
        Dim row = frm.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Standard Rated Domestic")
        frm.DataGridView2.CurrentCell = row.Cells(0)
        frm.pvtemplatescmb.Text = "Standard"
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.DataGridView2, {New DataGridViewCellEventArgs(frm.DataGridView2.Columns("ViewPY").Index, row.Index)})
        Pump(1)
        ' No message may appear, and the view must list the branch's payment as with any other
        ' branch.
        Assert.Empty(Messages)
        Assert.Equal(ledger, CStr(Assert.Single(Exported(frm.ReportViewer2.LocalReport, "Table"))("LedSinDebitLedger")))
        frm.Close()
    End Sub

End Class
