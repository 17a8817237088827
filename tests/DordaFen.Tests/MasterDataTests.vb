' Area B (master data, jobs B1-B14): the Head Creation screens opened from the main menu.
Public Class MasterDataTests

    ''' <summary>
    ''' Each call gives the prefix, a space and the first 8 hex digits of a new GUID in "N" form (no
    ''' hyphens), e.g. "Cat 3f9a1b2c", so a name made in one run is very unlikely to meet rows left
    ''' in the database by earlier runs.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    ' AddWithValue takes the SQL type from the .NET value. A value the SQL names
                    ' twice, as @p0 is in NewItemRow, is still bound once.
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Binds values the same way Scalar does, for statements whose result is not needed; the
    ''' affected-row count is thrown away.
    ''' </summary>
    Private Shared Sub Exec(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' An item as NewItemFrm saves one (test data for the screens that work on existing items).
    Private Shared Function NewItemRow(unit As String, batch As String) As String
        ' Spaces are stripped, so "IT 1a2b3c4d" becomes "IT1a2b3c4d". The same string then serves
        ' as the name, the other-language name, the code and the barcode.
        Dim code = Unique("IT").Replace(" ", "")
        ' Rates are fixed at cost 10, sale 12, wholesale 11 and MRP 13. B9 relies on the sale rate
        ' of 12 reappearing as the batch retail rate. Unit and batch status come from the caller:
        ' "Unit Conversion" puts the item in the conversion list, and "Enabled" puts it in the
        ' batch list.
        Exec("INSERT INTO ItemHeadTbl (ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemTAXClass, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemBatchStatus, ItemSection, ItemDescription) " &
             "VALUES (@p0, @p0, @p0, @p0, 'GOODS', @p1, 'Conversion Disabled', '<Default>', '<Default>', '<Default>', '<Default>', 10, 12, 11, 13, @p2, '', '')", code, unit, batch)
        Return code
    End Function

    ' A category, unit, manufacturer, rack and 15% VAT class for a new item.
    Private Shared Sub NewHeads(ByRef cat As String, ByRef unit As String, ByRef brand As String, ByRef rack As String, ByRef tax As String)
        ' Every head gets its own unique name. ByRef hands the names back so the caller can type
        ' them into the item form's combo boxes.
        cat = Unique("Cat") : unit = Unique("U") : brand = Unique("Brand") : rack = Unique("Rack") : tax = Unique("VAT")
        ' The category's default tax class is the VAT class inserted a few lines below, under the
        ' same name.
        Exec("INSERT INTO CategoryHead (CategoryName, CategoryDefTaxClass, CategorySort, IsEnable) VALUES (@p0, @p1, 0, 'Enable')", cat, tax)
        Exec("INSERT INTO UnitTbl (UnitName) VALUES (@p0)", unit)
        Exec("INSERT INTO ManufacturerTbl (ManufacturerName) VALUES (@p0)", brand)
        Exec("INSERT INTO RackHeadTbl (RackName) VALUES (@p0)", rack)
        ' The class has 15% purchase and sales VAT and zero GST parts. B1 expects the saved item's
        ' sales VAT of 15 to come from here, not from anything typed.
        Exec("INSERT INTO TaxHeadTbl (TaxSpecifcID, PurchaseVATPer, SalesVatPer, SGSTPer, CGSTPer, IGSTPer, CessPer) VALUES (@p0, 15, 15, 0, 0, 0, 0)", tax)
    End Sub

    ' The main window as after login. Its classic home opens a Sales voucher at once; the user closes
    ' it before working on heads.
    Private Shared Function OpenMain() As MdiMainFrm
        ' A failure to open is only written to the console. The test goes on, and the lines below
        ' still try to show the main window from its default instance.
        Try
            MainWindow.Open()
        Catch ex As Exception
            Console.WriteLine("OPEN: " & ex.GetType().Name & " " & ex.Message)
        End Try
        ' These are the My.Forms default instances. Reading a property creates the form if none
        ' exists yet.
        Dim forms = Global.DordaFen.My.MyProject.Forms
        ' Closes the Sales voucher the classic home opens, so it does not stay over the head
        ' screens the tests drive.
        If forms.MainTransaction2.Visible Then forms.MainTransaction2.Close()
        If Not forms.MdiMainFrm.Visible Then forms.MdiMainFrm.Show()
        Pump(0.3)
        ' Cleared after the window settles, so the Assert.Contains checks on Messages only see
        ' what the test's own steps produced.
        Messages.Clear()
        Return forms.MdiMainFrm
    End Function

    ' B4: Head Creation > Category Head, New, name and tax class, Save And Close.
    <Fact>
    Public Sub B4_CreateCategory()
        Dim main = OpenMain()
        main.CategoryHeadToolStripMenuItem.PerformClick()
        Pump(1)
        ' The menu click opens the list as its default instance, so this reference is the same
        ' form on screen.
        Dim list = Global.DordaFen.My.MyProject.Forms.CategoryList
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewCategoryFrm2
        Dim name = Unique("Cat")
        frm.CategNewText.Text = name
        ' The class is typed, not picked. The assert below checks that the typed text is what gets
        ' stored as the category's default tax class.
        frm.ComboBox1.Text = "VAT 15"
        frm.SaveAndClose.PerformClick()
        Pump(1)
        ' The category name is unique, so the query can only find this run's row; Scalar's Object
        ' result is compared with the string.
        Assert.Equal("VAT 15", Scalar("SELECT CategoryDefTaxClass FROM CategoryHead WHERE CategoryName = @p0", name))
        list.Close()
    End Sub

    ' B5: Head Creation > Unit Head, New, Save.
    <Fact>
    Public Sub B5_CreateUnit()
        Dim main = OpenMain()
        main.UnitHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.UnitOfMeasurementFrm
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewUnit
        Dim name = Unique("U")
        frm.UnitNewText.Text = name
        ' Save And New keeps the form open, which is why only the list is closed at the end.
        frm.SaveAndNew.PerformClick()
        Pump(0.5)
        Assert.Equal(name, Scalar("SELECT UnitName FROM UnitTbl WHERE UnitName = @p0", name))
        ' Checks the list's own dataset as well as the table, so the list must have reloaded after
        ' the save.
        Assert.True(list.DordaFenDBDataSet.UnitTbl.Any(Function(r) r.UnitName = name))
        list.Close()
    End Sub

    ' B5: a unit name with a square bracket (a key of the screen's keyboard) is typed and saved as
    ' typed; the name box's list filter takes it.
    <Fact>
    Public Sub B5_UnitWithBracketIsSaved()
        Dim main = OpenMain()
        main.UnitHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.UnitOfMeasurementFrm
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewUnit
        ' Gives a name such as "Box [ 3f9a1b2c]": the opening bracket comes before the GUID part
        ' and the closing one after it. The filter and the save must both take the brackets as
        ' plain characters.
        Dim name = Unique("Box [") & "]"
        frm.UnitNewText.Text = name
        frm.SaveAndNew.PerformClick()
        Pump(0.5)
        Assert.Equal(name, Scalar("SELECT UnitName FROM UnitTbl WHERE UnitName = @p0", name))
        list.Close()
    End Sub

    ' B7: Head Creation > Manufacturer Head, New, Save.
    <Fact>
    Public Sub B7_CreateManufacturer()
        Dim main = OpenMain()
        main.ManufacturerHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.ManufacturerList
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewManufactrurer
        Dim name = Unique("Brand")
        frm.ManufactTxt.Text = name
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(name, Scalar("SELECT ManufacturerName FROM ManufacturerTbl WHERE ManufacturerName = @p0", name))
        ' Save on this form closes it, unlike Unit Head's Save And New.
        Assert.False(frm.Visible)
        list.Close()
    End Sub

    ' B8: Head Creation > Rack Head, New, Save.
    <Fact>
    Public Sub B8_CreateRack()
        Dim main = OpenMain()
        main.RackHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.RackList
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewRackFrm
        Dim name = Unique("Rack")
        frm.RackTxt.Text = name
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(name, Scalar("SELECT RackName FROM RackHeadTbl WHERE RackName = @p0", name))
        list.Close()
    End Sub

    ' B10: Head Creation > TAX Classifications, New, a VAT class with its rates.
    <Fact>
    Public Sub B10_CreateTaxClass()
        Dim main = OpenMain()
        main.TAXClassificationsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.TaxClassListFrm
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewTaxClassFrm
        Dim name = Unique("VAT")
        frm.TaxClassID.Text = name
        frm.TaxModeCmb.Text = "VAT"
        ' Purchase 7.5 and sales 15 differ, so the two asserts below would show if the boxes were
        ' stored in each other's columns.
        frm.PvatText.Text = "7.5"
        frm.SvatText.Text = "15"
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("Successfully Saved.", Messages)
        Assert.Equal(15D, CDec(Scalar("SELECT SalesVatPer FROM TaxHeadTbl WHERE TaxSpecifcID = @p0", name)))
        Assert.Equal(7.5D, CDec(Scalar("SELECT PurchaseVATPer FROM TaxHeadTbl WHERE TaxSpecifcID = @p0", name)))
        Assert.True(list.DordaFenDBDataSet.TaxHeadTbl.Any(Function(r) r.TaxSpecifcID = name))
        list.Close()
    End Sub

    ' B10: TAX Classifications, Edit of a GST class and Update: CGST and SGST keep their own rates.
    <Fact>
    Public Sub B10_EditGstTaxClassKeepsCgstAndSgst()
        Dim name = Unique("GST")
        ' The GST parts are seeded as CGST 2.5, SGST 3 and IGST 5.5, all distinct, so an update
        ' that wrote one into another's column would fail the asserts.
        Exec("INSERT INTO TaxHeadTbl (TaxSpecifcID, PurchaseVATPer, SalesVatPer, CGSTPer, SGSTPer, IGSTPer, CessPer, TCDiscription) VALUES (@p0, 0, 0, 2.5, 3, 5.5, 0, @p0)", name)
        Dim main = OpenMain()
        ' The label is shared with later tests through the main window, so its text is saved and
        ' restored in Finally. Setting "GST" makes the tax screens work as for a GST company.
        Dim taxType = main.ComTaxTypeLabel1.Text
        main.ComTaxTypeLabel1.Text = "GST"
        Try
            main.TAXClassificationsToolStripMenuItem.PerformClick()
            Pump(1)
            Dim list = Global.DordaFen.My.MyProject.Forms.TaxClassListFrm
            Type(list.SearchText2, name)
            ' The search has to leave the current row on the seeded class, because Edit opens
            ' whichever row is current.
            Assert.Equal(name, list.TaxHeadTblDataGridView.CurrentRow.Cells(0).Value)
            list.EditBtn.PerformClick()
            Pump(1)
            ' Update is clicked with nothing changed, so the rates must survive the round trip
            ' through the edit form's boxes.
            Global.DordaFen.My.MyProject.Forms.EditTaxclass.SaveBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(2.5D, CDec(Scalar("SELECT CGSTPer FROM TaxHeadTbl WHERE TaxSpecifcID = @p0", name)))
            Assert.Equal(3D, CDec(Scalar("SELECT SGSTPer FROM TaxHeadTbl WHERE TaxSpecifcID = @p0", name)))
            list.Close()
        Finally
            ' Runs even when an assert throws, so a failure here cannot leave later tests on a GST
            ' company.
            main.ComTaxTypeLabel1.Text = taxType
        End Try
    End Sub

    ' B1: Head Creation > Item Head opens the product list; New, the item's names, code, barcode,
    ' heads and prices, Save.
    <Fact>
    Public Sub B1_CreateItem()
        ' All five start as Nothing because they are passed ByRef to NewHeads, which fills them.
        Dim cat As String = Nothing, unit As String = Nothing, brand As String = Nothing, rack As String = Nothing, tax As String = Nothing
        NewHeads(cat, unit, brand, rack, tax)
        Dim main = OpenMain()
        main.ItemHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.ProductListFrm
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewItemFrm
        Assert.True(frm.Visible)
        Dim code = Unique("P").Replace(" ", "")
        frm.ItemNameTxt.Text = "Item " & code
        frm.ItemNameDefLangTxt.Text = "Item " & code
        frm.ItemCodeTxt.Text = code
        ' The barcode is the code plus "1", so the assert below can tell whether each was stored
        ' from its own box.
        frm.BarCodeTxt.Text = code & "1"
        frm.ItemModeCmb.Text = "GOODS"
        frm.UnitCmb.Text = unit
        frm.CategoryCmb.Text = cat
        frm.ManufactCmb.Text = brand
        frm.RackCmb.Text = rack
        frm.TaxClassCmb.Text = tax
        frm.CostRateTxt.Text = "40"
        frm.SalesRateTxt.Text = "55"
        frm.WholeSaleRateTxt.Text = "50"
        frm.MRPTxt.Text = "60"
        frm.SaveBtn2.PerformClick()
        Pump(0.5)
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT ItemName, ItemBarcode, ItemUnit, ItemCategory, ItemTAXClass, ItemSalesVatPer, ItemCostRate, ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @c", con)
                cmd.Parameters.AddWithValue("@c", code)
                Using r = cmd.ExecuteReader()
                    ' If no row was saved, the failure message carries the text of the program's
                    ' message form, which normally says why.
                    Assert.True(r.Read(), "item not saved: " & Global.DordaFen.My.MyProject.Forms.MsgForm.MsgLabel.Text)
                    Assert.Equal("Item " & code, r.GetString(0))
                    Assert.Equal(code & "1", r.GetString(1))
                    Assert.Equal(unit, r.GetString(2))
                    Assert.Equal(cat, r.GetString(3))
                    Assert.Equal(tax, r.GetString(4))
                    ' Sales VAT is not typed. 15 must come from the tax class NewHeads made,
                    ' looked up when the class is chosen.
                    Assert.Equal(15D, r.GetDecimal(5))
                    Assert.Equal(40D, r.GetDecimal(6))
                    Assert.Equal(55D, r.GetDecimal(7))
                End Using
            End Using
        End Using
        ' The list's dataset must also hold the new item, so the product list reloads after the
        ' save.
        Assert.True(list.DordaFenDBDataSet.ItemHeadTbl.Any(Function(r) r.ItemCode = code))
        If frm.Visible Then frm.Close()
        list.Close()
    End Sub

    ' B6: Head Creation > Unit Conversion lists the conversion items; New adds a box of 12 with its
    ' own barcode and prices, and the item's unit cost becomes the box cost / 12.
    <Fact>
    Public Sub B6_CreateUnitConversion()
        Dim code = NewItemRow("Unit Conversion", "Disabled")
        Dim box = Unique("BOX")
        Exec("INSERT INTO UnitTbl (UnitName) VALUES (@p0)", box)
        Dim main = OpenMain()
        main.UnitConversionToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.UnitConversionList
        Assert.True(list.Visible)
        ' Switches the list's search to item codes before the code is typed into the search box.
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        ' The unique code must filter the list down to exactly one item, so row 0 below is this
        ' item.
        Assert.Equal(1, list.ItemHeadTblBindingSource.Count)
        ' New takes its item from the current row, which the assert at the next form checks
        ' through ItemCodeTextBox.
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewUnitConversion
        Assert.Equal(code, frm.ItemCodeTextBox.Text)
        frm.BoxTxt.Text = "BOX"
        frm.PcsTxt.Text = "12"
        frm.UnitCombo.Text = box
        ' A cost of 96 for a box of 12 should leave the item's unit cost at 96 / 12 = 8, as
        ' asserted after the save.
        frm.CostTxt.Text = "96"
        frm.RetailTxt.Text = "130"
        frm.WholesaleTxt.Text = "120"
        frm.MRPTxt.Text = "140"
        frm.ConvBarcode.Text = code & "B"
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        ' The conversion's name is the item code followed by the BoxTxt text, e.g. "IT1a2b3c4d
        ' BOX".
        Assert.Equal(code & " BOX", Scalar("SELECT ConvItemName FROM UnitConvertionHead WHERE ConvBarcode = @p0", code & "B"))
        Assert.Equal(130D, CDec(Scalar("SELECT ConvRetailPrice FROM UnitConvertionHead WHERE ConvBarcode = @p0", code & "B")))
        Assert.Equal(8D, CDec(Scalar("SELECT ItemCostRate FROM ItemHeadTbl WHERE ItemCode = @p0", code)))
        ' The conversion form closes itself after a successful save.
        Assert.False(frm.Visible)
        list.Close()
    End Sub

    ' B6: a conversion barcode that is an item's barcode in other letters' case is refused.
    <Fact>
    Public Sub B6_ConversionBarcodeOfAnItemInOtherCaseIsRefused()
        Dim code = NewItemRow("Unit Conversion", "Disabled")
        Dim box = Unique("BOX")
        Exec("INSERT INTO UnitTbl (UnitName) VALUES (@p0)", box)
        Dim main = OpenMain()
        main.UnitConversionToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.UnitConversionList
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewUnitConversion
        frm.BoxTxt.Text = "BOX"
        frm.PcsTxt.Text = "12"
        frm.UnitCombo.Text = box
        frm.CostTxt.Text = "96"
        ' The item's barcode equals its code (see NewItemRow), so the lower-case code matches it
        ' in every letter but case.
        frm.ConvBarcode.Text = code.ToLowerInvariant()
        frm.SaveBtn.PerformClick()
        Pump(0.5)
        ' No conversion row exists for the item, so the save was refused before anything was
        ' written.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM UnitConvertionHead WHERE ConvItemCode = @p0", code)))
        If frm.Visible Then frm.Close()
        list.Close()
    End Sub

    ' B9: Head Creation > Batch Head lists the batch items; New adds a batch with packing and
    ' expiry dates for the chosen item.
    <Fact>
    Public Sub B9_CreateBatch()
        ' The batch status "Enabled" is what puts the item in the Batch Head list.
        Dim code = NewItemRow("PCS", "Enabled")
        Dim main = OpenMain()
        main.BatchHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.BatchList
        Assert.True(list.Visible)
        list.ComboBox1.Text = "Item Code Search"
        list.TextBox1.Text = code
        Pump(0.3)
        Assert.Equal(1, list.ItemHeadTblBindingSource.Count)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewBatch
        Assert.Equal(code, frm.itemcodetxt.Text)
        Dim batch = Unique("B").Replace(" ", "")
        frm.BatchTxt.Text = batch
        ' The check box is ticked before the expiry date is set. Only the expiry date is asserted
        ' below.
        frm.CheckBox1.Checked = True
        frm.ExpiryDatePick.Value = New Date(2027, 3, 31)
        frm.SaveAndClose.PerformClick()
        Pump(0.5)
        Assert.Equal(code, Scalar("SELECT BatchItemCode FROM BatchHead WHERE BatchCode = @p0", batch))
        ' The stored expiry is compared by date only; .Date drops any time part.
        Assert.Equal(New Date(2027, 3, 31), CDate(Scalar("SELECT BatchExpiry FROM BatchHead WHERE BatchCode = @p0", batch)).Date)
        ' 12 is the sale rate NewItemRow gave the item, carried over as the batch's retail rate.
        Assert.Equal(12D, CDec(Scalar("SELECT BatchRetail FROM BatchHead WHERE BatchCode = @p0", batch)))
        list.Close()
    End Sub

    ' B11: Head Creation > Branch Head, New: the branch with its company details is saved with its
    ' colour, a "<Default>" stock location and its report title; the voucher defaults screen then
    ' opens modally and its Re-Open writes the new branch's voucher defaults.
    <Fact>
    Public Sub B11_CreateBranch()
        Dim main = OpenMain()
        ' The branch gets a voucher setting per voucher name; Re-Open writes their defaults.
        For Each v In {"Sales", "Receipt"}
            ' Sales and Receipt are added only if missing, Sales with VcType "Vouchers" and
            ' Receipt with "Journal". The new branch then gets a voucher setting for each, as
            ' asserted at the end.
            Exec("IF NOT EXISTS (SELECT 1 FROM VoucherNamesTBL WHERE VoucherName = @p0) INSERT INTO VoucherNamesTBL (VoucherName, VoucherTypeVC, VcType) VALUES (@p0, @p0, @p1)", v, If(v = "Sales", "Vouchers", "Journal"))
        Next
        main.BranchHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.BranchesFrm
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewBranch
        Assert.True(frm.Visible)
        ' "B" plus six hex digits keeps the branch ID short and unique per run.
        Dim branchId = "B" & Guid.NewGuid().ToString("N").Substring(0, 6)
        frm.BranchIDTXT.Text = branchId
        frm.BackColorCmb.Text = "Khaki"
        frm.CompanyNameTXT.Text = "Branch Co " & branchId
        frm.TextBox7.Text = "Main Road 1"
        frm.CountryCMB.Text = "Bangladesh"
        frm.StateCMB.Text = "Dhaka"
        frm.ConCurrencyModeComboBox.Text = "International"
        frm.CurDefTaxTypeComboBox.Text = "VAT"
        frm.CurMajorCurrencyTextBox.Text = "Taka"
        frm.CurMinorCurrTextBox.Text = "Poisha"
        frm.CurSymbolTextBox.Text = "BDT"
        ' Three decimal places are chosen here and saved as the format string "n3", asserted
        ' below.
        frm.CurDecimalPlaceComboBox.Text = "000"
        frm.StkCalcMode.Text = "By Item Cost"
        ' Save shows VoucherDefault modally and blocks until it closes. This timer's ticks run
        ' inside that modal loop, check every 200 ms for the dialog and drive it.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim vd = Global.DordaFen.My.MyProject.Forms.VoucherDefault
                                    ' Ticks before the dialog is visible do nothing, so the timer
                                    ' keeps waiting.
                                    If Not vd.Visible Then Return
                                    ' Stopped before acting, so a later tick cannot drive the
                                    ' dialog a second time while the button's work runs.
                                    closer.Stop()
                                    ' Without a window manager the dialog is not activated; its Activated handler shows Re-Open.
                                    GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vd, {EventArgs.Empty})
                                    ' Re-Open then restarts the program, which is kept from starting.
                                    WithoutRestart(Sub() Record.Exception(Sub() vd.BranchBTN.PerformClick()))
                                    ' Closing the dialog ends ShowDialog, which lets SaveBtn2's
                                    ' click return and the test go on.
                                    vd.Close()
                                End Sub
        closer.Start()
        frm.NextBtn.PerformClick()
        frm.SaveBtn2.PerformClick()
        ' Also stops the timer when the dialog never appeared, so it cannot act during later
        ' tests.
        closer.Stop()
        Pump(0.3)
        Assert.Equal("Branch Co " & branchId, Scalar("SELECT ComName FROM CompanyTBL WHERE ComBranch = @p0", branchId))
        ' "000" in the decimal-place box is stored as "n3".
        Assert.Equal("n3", Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComBranch = @p0", branchId))
        Assert.Equal("Khaki", Scalar("SELECT BranchBackColor FROM BranchHeadTbl WHERE BranchName = @p0", branchId))
        Assert.Equal("<Default>", Scalar("SELECT StockLocationName FROM StockLocationHead WHERE StockLocBranch = @p0", branchId))
        ' "140" is the WItem value the defaults give a Sales voucher setting. B20 expects the same
        ' for an additional Sales voucher.
        Assert.Equal("140", Scalar("SELECT WItem FROM VoucherSettingTBL WHERE VoucherBranch = @p0 AND VoucherName = 'Sales'", branchId))
        Assert.Equal("Receipt", Scalar("SELECT VoucherHead FROM VoucherSettingTBL WHERE VoucherBranch = @p0 AND VoucherName = 'Receipt'", branchId))
        ' The rows of the other branches stay as they were.
        Assert.Equal("Test Company", Scalar("SELECT ComName FROM CompanyTBL WHERE ComBranch = @p0", Branch))
        Assert.False(frm.Visible)
    End Sub

    ' B12: Head Creation > Stock Location Head: a store of the current branch.
    <Fact>
    Public Sub B12_CreateStockLocation()
        Dim main = OpenMain()
        main.StockLocationHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.StockLocationHeadFrm
        Assert.True(frm.Visible)
        ' The table-wide count is taken first, so the check below sees that exactly two rows were
        ' added.
        Dim before = CInt(Scalar("SELECT COUNT(*) FROM StockLocationHead"))
        Dim names = {Unique("Store"), Unique("Store")}
        For Each name In names
            ' On this screen BranchTxt holds the new location's name. The branch each row gets is
            ' checked separately below.
            frm.BranchTxt.Text = name
            frm.SaveBtn2.PerformClick()
            Pump(0.5)
        Next
        Assert.Contains("Successfully created", Messages)
        Assert.Equal(before + 2, CInt(Scalar("SELECT COUNT(*) FROM StockLocationHead")))
        ' Both locations must belong to the branch the tests run under, not to any name typed.
        Assert.Equal(Branch, Scalar("SELECT StockLocBranch FROM StockLocationHead WHERE StockLocationName = @p0", names(0)))
        Assert.Equal(Branch, Scalar("SELECT StockLocBranch FROM StockLocationHead WHERE StockLocationName = @p0", names(1)))
        frm.Close()
    End Sub

    ' B12: Stock Location Head: a name that already exists in the branch blocks Save, also when a
    ' longer name containing it comes first in the list.
    <Fact>
    Public Sub B12_StockLocationExistingNameBlocksSave()
        Dim name = Unique("Store")
        ' The longer "… Annex" row goes in first, so the existing-name check must not stop at the
        ' first row that merely contains the name.
        Exec("INSERT INTO StockLocationHead (StockLocBranch, StockLocationName) VALUES (@p0, @p1)", Branch, name & " Annex")
        Exec("INSERT INTO StockLocationHead (StockLocBranch, StockLocationName) VALUES (@p0, @p1)", Branch, name)
        Dim main = OpenMain()
        main.StockLocationHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.StockLocationHeadFrm
        frm.BranchTxt.Text = name
        ' Typing the name alone must disable Save, before any click.
        Assert.False(frm.SaveBtn2.Enabled)
        frm.Close()
    End Sub

    ' B13: Head Creation > Account Groups Head: groups under Liabilities, made with Save And Close and
    ' Save And New, take its Cr side.
    <Fact>
    Public Sub B13_CreateAccountGroup()
        Dim main = OpenMain()
        main.AccountGroupsHeadToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.AccountGroupFrm
        Assert.True(frm.Visible)
        Dim before = CInt(Scalar("SELECT COUNT(*) FROM AccountGroupHead"))
        Dim names = {Unique("Group"), Unique("Group")}
        For Each name In names
            frm.AcgroupTxt.Text = name
            frm.UnderCmb.Text = "Liabilities"
            ' The first group is saved with Save And Close and the second with Save And New, so
            ' both save paths are covered.
            If name = names(0) Then frm.saveclose.PerformClick() Else frm.SaveAndNew.PerformClick()
            Pump(0.5)
        Next
        Assert.Contains("Saved", Messages)
        Assert.Equal(before + 2, CInt(Scalar("SELECT COUNT(*) FROM AccountGroupHead")))
        For Each name In names
            Assert.Equal("Liabilities", Scalar("SELECT GrupUnder FROM AccountGroupHead WHERE GroupName = @p0", name))
            ' Cr is taken from the Liabilities parent, not typed.
            Assert.Equal("Cr", Scalar("SELECT GroupAct FROM AccountGroupHead WHERE GroupName = @p0", name))
        Next
        frm.Close()
    End Sub

    ' B14: Head Creation > Ledgers > Employees, New: the ledger is locked to the new company's
    ' Employee group and takes its section and side.
    <Fact>
    Public Sub B14_CreateEmployeeLedger()
        Dim main = OpenMain()
        main.EmployeesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.LedgerHead
        Assert.True(list.Visible)
        list.NewBtn.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewLedgerFrm
        ' Opened from Employees, the form starts with the group set to Employee and locked.
        Assert.Equal("Employee", frm.AccountGroupCmb.Text)
        Assert.False(frm.AccountGroupCmb.Enabled)
        Dim name = Unique("Emp")
        frm.LedNameTxt.Text = name
        ' The ledger ID is the name with its space removed, e.g. "Emp3f9a1b2c".
        frm.LedIdTxt.Text = name.Replace(" ", "")
        frm.saveclose.PerformClick()
        Pump(0.5)
        Assert.Equal("Employee", Scalar("SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @p0", name))
        ' The ledger's parent and side (Indirect Expenses, Dr) come from the Employee group, not
        ' from the form.
        Assert.Equal("Indirect Expenses", Scalar("SELECT LedgerUnder FROM LedgerHeadTbl WHERE LedName = @p0", name))
        Assert.Equal("Dr", Scalar("SELECT LedAct FROM LedgerHeadTbl WHERE LedName = @p0", name))
        Assert.True(list.DordaFenDBDataSet.LedgerHeadTbl.Any(Function(r) r.LedName = name))
        list.Close()
    End Sub

    ' B14: a search that finds no employee leaves the list empty; Edit, Delete and Show Balance
    ' then do nothing.
    <Fact>
    Public Sub B14_EmptySearchLeavesEditAndDeleteIdle()
        Dim main = OpenMain()
        main.EmployeesToolStripMenuItem.PerformClick()
        Pump(1)
        Dim list = Global.DordaFen.My.MyProject.Forms.LedgerHead
        ' The unique text matches no ledger, so the grid is empty for the clicks below.
        list.SearchText2.Text = Unique("NoSuchEmp")
        Pump(0.3)
        Try
            Assert.Equal(0, list.LedgerHeadTblDataGridView.RowCount)
            ' With no current row, each of the three buttons must return without error. An
            ' exception here fails the test.
            list.EditBtn.PerformClick()
            list.DeleteBtn.PerformClick()
            list.Button2.PerformClick()
            Pump(0.3)
        Finally
            ' Closed in Finally, so a failed check does not leave the list open over later tests.
            list.Close()
        End Try
    End Sub

    ' B2: the voucher's Create Item (Ctrl+I) opens the quick item form (opened here as that handler,
    ' MainTransaction2.CreateItemBtn_Click, does); the item, coded by its barcode, is saved with its
    ' heads and price.
    <Fact>
    Public Sub B2_QuickCreateItem()
        Dim cat As String = Nothing, unit As String = Nothing, brand As String = Nothing, rack As String = Nothing, tax As String = Nothing
        NewHeads(cat, unit, brand, rack, tax)
        OpenMain()
        Dim frm = Global.DordaFen.My.MyProject.Forms.QuickNewItemFrm
        ' The search mode is set before Show, in the same order as the voucher's Create Item
        ' handler.
        frm.SearchModeTxt.Text = "Item Name Search"
        frm.Show()
        ' TopMost keeps the form on top of the main window while it is driven.
        frm.TopMost = True
        Pump(1)
        Dim code = Unique("Q").Replace(" ", "")
        frm.ItemNameTxt.Text = "Quick " & code
        frm.ItemNameDefLangTxt.Text = "Quick " & code
        ' The form has no code box. The item's code is taken from the barcode, which is why the
        ' queries below look up ItemCode = code.
        frm.BarCodeTxt.Text = code
        frm.ItemModeCmb.Text = "GOODS"
        frm.UnitCmb.Text = unit
        frm.CategoryCmb.Text = cat
        frm.ManufactCmb.Text = brand
        frm.RackCmb.Text = rack
        frm.TaxClassCmb.Text = tax
        frm.CostRateTxt.Text = "20"
        frm.SalesRateTxt.Text = "25"
        frm.SaveBtn2.PerformClick()
        Pump(0.5)
        Assert.Equal("Quick " & code, Scalar("SELECT ItemName FROM ItemHeadTbl WHERE ItemCode = @p0", code))
        Assert.Equal(25D, CDec(Scalar("SELECT ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @p0", code)))
        Assert.Equal(cat, Scalar("SELECT ItemCategory FROM ItemHeadTbl WHERE ItemCode = @p0", code))
        If frm.Visible Then frm.Close()
    End Sub

    ' B2: a unit-conversion item whose more conversions skip the 3rd unit and name a 4th is saved
    ' with the 4th level's rates.
    <Fact>
    Public Sub B2_QuickCreateConversionItemWithFourthUnitOnly()
        Dim cat As String = Nothing, unit As String = Nothing, brand As String = Nothing, rack As String = Nothing, tax As String = Nothing
        NewHeads(cat, unit, brand, rack, tax)
        ' The unit list's entry that marks a converted item.
        Exec("INSERT INTO UnitTbl (UnitName) SELECT 'Unit Conversion' WHERE NOT EXISTS (SELECT 1 FROM UnitTbl WHERE UnitName = 'Unit Conversion')")
        OpenMain()
        Dim frm = Global.DordaFen.My.MyProject.Forms.QuickNewItemFrm
        frm.SearchModeTxt.Text = "Item Name Search"
        frm.Show()
        frm.TopMost = True
        Pump(1)
        Dim code = Unique("Q").Replace(" ", "")
        frm.ItemNameTxt.Text = "Quick " & code
        frm.ItemNameDefLangTxt.Text = "Quick " & code
        frm.BarCodeTxt.Text = code
        frm.ItemModeCmb.Text = "GOODS"
        frm.UnitCmb.Text = "Unit Conversion"
        ' The combo must keep "Unit Conversion" as typed, so the unit is known to the form.
        Assert.Equal("Unit Conversion", frm.UnitCmb.Text)
        frm.CategoryCmb.Text = cat
        frm.TaxClassCmb.Text = tax
        ' More conversions are turned on, and only the 4th level is filled; the 3rd is left empty.
        frm.MoreConverChk.Checked = True
        frm.UnitName4th.Text = unit
        frm.Cost4th.Text = "100"
        frm.RetailAmt4th.Text = "150"
        frm.SaveBtn2.PerformClick()
        Pump(0.5)
        ' The item's sale rate of 150 comes from the 4th level's retail amount.
        Assert.Equal(150D, CDec(Scalar("SELECT ItemSaleRate FROM ItemHeadTbl WHERE ItemCode = @p0", code)))
        If frm.Visible Then frm.Close()
    End Sub

    ' B2: a unit name typed key by key gives the conversion barcode the whole name; a typed barcode
    ' is kept.
    <Fact>
    Public Sub B2_QuickItemConversionBarcodeFollowsTheTypedUnitName()
        OpenMain()
        Dim frm = Global.DordaFen.My.MyProject.Forms.QuickNewItemFrm
        frm.SearchModeTxt.Text = "Item Name Search"
        frm.Show()
        frm.TopMost = True
        Pump(1)
        Dim code = Unique("Q").Replace(" ", "")
        frm.ItemNameTxt.Text = "Quick " & code
        ' Each prefix is set in turn, as typing would, so every step raises the box's change
        ' handling.
        For Each typed In {"B", "Bo", "Box"}
            frm.UnitNameBigger.Text = typed
        Next
        ' The barcode is the item name with its space removed plus the whole unit name, e.g.
        ' "Quick Q1a2b3c4d" and "Box" give "QuickQ1a2b3c4dBox".
        Assert.Equal("Quick" & code & "Box", frm.BarcodeBigger.Text)
        frm.Barcode2nd.Text = "OWN" & code
        frm.UnitName2nd.Text = "Pc"
        ' A barcode typed before its unit name is kept, not replaced by a generated one.
        Assert.Equal("OWN" & code, frm.Barcode2nd.Text)
        If frm.Visible Then frm.Close()
    End Sub

End Class
