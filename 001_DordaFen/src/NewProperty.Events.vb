' Handles the events of the item-entry form: live search boxes, rate calculation from the cost
' rate, numeric formatting and remembered combo box values. Typing in the name, other-language
' name, code or barcode box narrows ItemHeadTblBindingSource with a Like filter on one column, and
' the grid shows only while that box holds text. The cost rate and four percentage boxes set the
' wholesale, MRP, minimum and maximum rates to cost plus that percentage of cost. Leaving most
' numeric boxes runs DecimalPlaceBtn_Click, which reformats every numeric box with the format held
' on MdiMainFrm. SaveLastValue writes seven combo values to one-line files beside the executable,
' and OpenLastValue reads them back in the same order and file names.
Partial Class NewProperty

    Private Sub AutoPricePercentageSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoPricePercentageSettingsToolStripMenuItem.Click
        ' Setting MdiParent before Show opens the settings form as a child window inside
        ' MdiMainFrm instead of as a separate top-level window.
        PricePercentageSettingsFrm.MdiParent = MdiMainFrm
        PricePercentageSettingsFrm.Show()
    End Sub

    Private Sub BarCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles BarCodeTxt.TextChanged
        ' Removing double quote, single quote, percent and asterisk keeps these characters out of
        ' the Like pattern built below. In DataView filter syntax they delimit strings or act as
        ' wildcards. The exclamation mark and backtick are removed as well.
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("""", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "")
        ' The count is taken after stripping, so removed characters do not count. At 100 or more
        ' characters the user gets a warning and focus returns here, but the text is not cut
        ' short.
        Dim i As Integer = BarCodeTxt.Text.Length
        If i > 99 Then
            MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly)
            BarCodeTxt.Focus()
        End If
        ' Only column 3 stays visible, so the dropdown grid lists barcodes while this box drives
        ' the search.
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = True
        ' For example, typing 890 gives the filter ItemBarcode Like '%890%', which matches any row
        ' whose barcode contains 890 anywhere.
        ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" + BarCodeTxt.Text + "%'"
        ' An empty box still leaves the filter set to Like '%%', which matches every row, so the
        ' grid is hidden instead of listing all items.
        If String.Compare(BarCodeTxt.Text, "", False) = 0 Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub BarcodeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeSettingsToolStripMenuItem.Click
        BarCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        BarCodeAutoGenSettingsFrm.Show()
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' Opens the context menu at the mouse pointer's current screen coordinates, so it appears
        ' where the button was clicked.
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub CategoryCmb_LostFocus(sender As Object, e As EventArgs) Handles CategoryCmb.LostFocus
        ' Overwrites any tax class already chosen with the value in CategoryDefTaxClassTextBox
        ' each time the category box loses focus.
        TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text
    End Sub

    Private Sub CategoryCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CategoryCmb.SelectedIndexChanged
    End Sub

    Private Sub CostRateTxt_LostFocus(sender As Object, e As EventArgs) Handles CostRateTxt.LostFocus
        ' Reuses the formatting routine. Its sender and e are ignored, so it reformats every
        ' numeric box, not only this one.
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub CostRateTxt_TextChanged(sender As Object, e As EventArgs) Handles CostRateTxt.TextChanged
        ' Val reads the leading number and returns 0 for empty or non-numeric text, so a blank
        ' cost rate skips every calculation below. Each derived rate is set only when its own
        ' percentage is nonzero. A zero percentage leaves the existing rate in place, unlike the
        ' percentage handlers at the end, which write "0".
        If Val(CostRateTxt.Text) <> 0R Then
            If Val(wsrpercentage.Text) <> 0R Then
                Dim st As String
                ' For example, a cost of 200 and a wholesale percentage of 10 give st = "20" and a
                ' wholesale rate of 220. The intermediate value goes through a string and back
                ' through Val.
                st = CStr(Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100R)
                WholeSaleRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st))
            End If
            If Val(mrppercentage.Text) <> 0R Then
                Dim st1 As String
                st1 = CStr(Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100R)
                MRPTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st1))
            End If
            If Val(minratepercentage.Text) <> 0R Then
                Dim st2 As String
                st2 = CStr(Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100R)
                MinRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st2))
            End If
            If Val(maxratepercentage.Text) <> 0R Then
                Dim st3 As String
                st3 = CStr(Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100R)
                MaxRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st3))
            End If
        End If
    End Sub

    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        Dim d As String
        ' Builds a composite format from the setting on MdiMainFrm. For example, a setting of 0.00
        ' gives "{0:0.00}" and turns 12.5 into 12.50. Every box below is formatted with the same
        ' pattern.
        d = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' Blank boxes are skipped because CDbl cannot convert empty text. Any other non-numeric
        ' text makes CDbl throw, and the exception leaves this method.
        If String.Compare(PurchaseVATPerTextBox.Text, "", False) <> 0 Then
            PurchaseVATPerTextBox.Text = String.Format(d, CDbl(PurchaseVATPerTextBox.Text))
            ' Removes any comma followed by a space that the formatted text contains, so the box
            ' keeps a plain number.
            PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(SalesVatPerTextBox.Text, "", False) <> 0 Then
            SalesVatPerTextBox.Text = String.Format(d, CDbl(SalesVatPerTextBox.Text))
            SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(SGSTPerTextBox.Text, "", False) <> 0 Then
            SGSTPerTextBox.Text = String.Format(d, CDbl(SGSTPerTextBox.Text))
            SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(CGSTPerTextBox.Text, "", False) <> 0 Then
            CGSTPerTextBox.Text = String.Format(d, CDbl(CGSTPerTextBox.Text))
            CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(IGSTPerTextBox.Text, "", False) <> 0 Then
            IGSTPerTextBox.Text = String.Format(d, CDbl(IGSTPerTextBox.Text))
            IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(CessPerTextBox.Text, "", False) <> 0 Then
            CessPerTextBox.Text = String.Format(d, CDbl(CessPerTextBox.Text))
            CessPerTextBox.Text = CessPerTextBox.Text.Replace(", ", String.Empty)
        End If
        ' The cost rate is formatted before the derived rates. Changing its text raises
        ' CostRateTxt_TextChanged, which recomputes the wholesale, MRP, minimum and maximum rates,
        ' and the blocks that follow then format those new values.
        If String.Compare(CostRateTxt.Text, "", False) <> 0 Then
            CostRateTxt.Text = String.Format(d, CDbl(CostRateTxt.Text))
            CostRateTxt.Text = CostRateTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(SalesRateTxt.Text, "", False) <> 0 Then
            SalesRateTxt.Text = String.Format(d, CDbl(SalesRateTxt.Text))
            SalesRateTxt.Text = SalesRateTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(WholeSaleRateTxt.Text, "", False) <> 0 Then
            WholeSaleRateTxt.Text = String.Format(d, CDbl(WholeSaleRateTxt.Text))
            WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(MRPTxt.Text, "", False) <> 0 Then
            MRPTxt.Text = String.Format(d, CDbl(MRPTxt.Text))
            MRPTxt.Text = MRPTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(MinRateTxt.Text, "", False) <> 0 Then
            MinRateTxt.Text = String.Format(d, CDbl(MinRateTxt.Text))
            MinRateTxt.Text = MinRateTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(MaxRateTxt.Text, "", False) <> 0 Then
            MaxRateTxt.Text = String.Format(d, CDbl(MaxRateTxt.Text))
            MaxRateTxt.Text = MaxRateTxt.Text.Replace(", ", String.Empty)
        End If
        If String.Compare(DiscountPerTxt.Text, "", False) <> 0 Then
            DiscountPerTxt.Text = String.Format(d, CDbl(DiscountPerTxt.Text))
            DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(", ", String.Empty)
        End If
    End Sub

    Private Sub DiscountPerTxt_LostFocus(sender As Object, e As EventArgs) Handles DiscountPerTxt.LostFocus
        ' Same shared reformatting as the other LostFocus handlers.
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub DiscountPerTxt_TextChanged(sender As Object, e As EventArgs) Handles DiscountPerTxt.TextChanged
    End Sub

    Private Sub ItemCodePartNoSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemCodePartNoSettingsToolStripMenuItem.Click
        ItemCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        ItemCodeAutoGenSettingsFrm.Show()
    End Sub

    Private Sub ItemCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemCodeTxt.TextChanged
        ' Applies the same character stripping and length warning as the barcode box, with column
        ' 2 shown and the filter on ItemCode.
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("""", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "")
        Dim i As Integer = ItemCodeTxt.Text.Length
        If i > 99 Then
            MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly)
            ItemCodeTxt.Focus()
        End If
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = True
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        ' For example, typing A1 gives ItemCode Like '%A1%', a match anywhere in the code.
        ItemHeadTblBindingSource.Filter = "ItemCode Like '%" + ItemCodeTxt.Text + "%'"
        If String.Compare(ItemCodeTxt.Text, "", False) = 0 Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub ItemNameDefLangTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.TextChanged
        ' This box strips no characters. The warning still fires at 100 or more characters.
        Dim i As Integer = ItemNameDefLangTxt.Text.Length
        If i > 99 Then
            MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly)
            ItemNameDefLangTxt.Focus()
        End If
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = True
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        ' Doubling each single quote keeps an apostrophe in the name inside the quoted filter
        ' literal. The filter runs against the ItemNameOthLang column, and column 1 is the one
        ' left visible.
        ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" + ItemNameDefLangTxt.Text.Replace("'", "''") + "%'"
        If String.Compare(ItemNameDefLangTxt.Text, "", False) = 0 Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub ItemNameTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles ItemNameTxt.KeyDown
    End Sub

    Private Sub ItemNameTxt_KeyUp(sender As Object, e As KeyEventArgs) Handles ItemNameTxt.KeyUp
    End Sub

    Private Sub ItemNameTxt_LostFocus(sender As Object, e As EventArgs) Handles ItemNameTxt.LostFocus
    End Sub

    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged
        ' Applies the same stripping as the barcode box, so names typed here can never contain
        ' these six characters.
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("""", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("!", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("%", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("*", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("`", "")
        Dim i As Integer = ItemNameTxt.Text.Length
        If i > 99 Then
            MsgBox("Maximum Allowed 100 Letters Including Sapace.", MsgBoxStyle.OkOnly)
            ItemNameTxt.Focus()
        End If
        ' Column 0 alone is shown, and the filter below matches on ItemName.
        ItemHeadTblDataGridView1.Columns(0).Visible = True
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        ItemHeadTblBindingSource.Filter = "ItemName Like '%" + ItemNameTxt.Text + "%'"
        If String.Compare(ItemNameTxt.Text, "", False) = 0 Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub ItemProductListImportFromExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemProductListImportFromExcelToolStripMenuItem.Click
        ExcelImportFrm.MdiParent = MdiMainFrm
        ' The import form is shown first and this form is then closed. Anything typed here and not
        ' saved is discarded.
        ExcelImportFrm.Show()
        Close()
    End Sub

    Private Sub MRPTxt_LostFocus(sender As Object, e As EventArgs) Handles MRPTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MRPTxt_TextChanged(sender As Object, e As EventArgs) Handles MRPTxt.TextChanged
    End Sub

    Private Sub MaxRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MaxRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MinRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MinRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub NewSectionBtn_Click(sender As Object, e As EventArgs) Handles NewSectionBtn.Click
        ' Opens NewSection as an MDI child. This form stays open behind it.
        NewSection.MdiParent = MdiMainFrm
        NewSection.Show()
    End Sub

    Private Sub OpenLastValue_Click(sender As Object, e As EventArgs) Handles OpenLastValue.Click
        Try
            ' Reads back the values SaveLastValue wrote, one file per combo box, from the
            ' executable's folder. Only the first line of each file is used.
            Dim Dir As String = My.Application.Info.DirectoryPath
            Dim modeFile As String = Dir + "\ModeOfItem.dll"
            Dim modeReader = My.Computer.FileSystem.OpenTextFileReader(modeFile)
            Dim mode As String = modeReader.ReadLine()
            ' An empty first line leaves the combo box's current value in place instead of
            ' clearing it.
            If String.Compare(mode, "", False) <> 0 Then
                ItemModeCmb.Text = mode
            End If
            ' The files are read strictly in order: mode, unit, manufacturer, category, rack, tax
            ' class, expiry. If one is missing or unreadable, control jumps to the empty Catch.
            ' The boxes after it keep their values, and the user is not told.
            modeReader.Close()
            Dim unitFile As String = Dir + "\Unit.dll"
            Dim unitReader = My.Computer.FileSystem.OpenTextFileReader(unitFile)
            Dim unit As String = unitReader.ReadLine()
            If String.Compare(unit, "", False) <> 0 Then
                UnitCmb.Text = unit
            End If
            unitReader.Close()
            Dim manufacturerFile As String = Dir + "\Manufacturer.dll"
            Dim manufacturerReader = My.Computer.FileSystem.OpenTextFileReader(manufacturerFile)
            Dim manufacturer As String = manufacturerReader.ReadLine()
            If String.Compare(manufacturer, "", False) <> 0 Then
                ManufactCmb.Text = manufacturer
            End If
            manufacturerReader.Close()
            Dim categoryFile As String = Dir + "\Category.dll"
            Dim categoryReader = My.Computer.FileSystem.OpenTextFileReader(categoryFile)
            Dim category As String = categoryReader.ReadLine()
            If String.Compare(category, "", False) <> 0 Then
                ' Setting the category text does not itself run CategoryCmb_LostFocus. The
                ' restored tax class is applied a few steps later and stays in place until the
                ' category box next loses focus.
                CategoryCmb.Text = category
            End If
            categoryReader.Close()
            Dim rackFile As String = Dir + "\Rack.dll"
            Dim rackReader = My.Computer.FileSystem.OpenTextFileReader(rackFile)
            Dim rack As String = rackReader.ReadLine()
            If String.Compare(rack, "", False) <> 0 Then
                RackCmb.Text = rack
            End If
            rackReader.Close()
            Dim taxClassFile As String = Dir + "\TaxClass.dll"
            Dim taxClassReader = My.Computer.FileSystem.OpenTextFileReader(taxClassFile)
            Dim taxClass As String = taxClassReader.ReadLine()
            If String.Compare(taxClass, "", False) <> 0 Then
                TaxClassCmb.Text = taxClass
            End If
            taxClassReader.Close()
            Dim expiryFile As String = Dir + "\ExpiryDT.dll"
            Dim expiryReader = My.Computer.FileSystem.OpenTextFileReader(expiryFile)
            Dim expiry As String = expiryReader.ReadLine()
            If String.Compare(expiry, "", False) <> 0 Then
                ExpiryCmb.Text = expiry
            End If
            expiryReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReOrderLevelTxt_LostFocus(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.LostFocus
        ' Same shared reformatting. ReOrderLevelTxt itself is not among the boxes the routine
        ' formats.
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub ReOrderLevelTxt_TextChanged(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.TextChanged
    End Sub

    Private Sub SalesRateTxt_LostFocus(sender As Object, e As EventArgs) Handles SalesRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub SalesRateTxt_TextChanged(sender As Object, e As EventArgs) Handles SalesRateTxt.TextChanged
    End Sub

    Private Sub SaveLastValue_Click(sender As Object, e As EventArgs) Handles SaveLastValue.Click
        ' Writes each combo box's text as a single line to a file in the executable's folder,
        ' under the same names OpenLastValue reads. There is no Try, so a write failure stops the
        ' save partway and raises the exception.
        Dim Dir As String = My.Application.Info.DirectoryPath
        Dim modeFile As String = Dir + "\ModeOfItem.dll"
        ' The existing file is deleted before it is opened for append. As a result, each file ends
        ' up holding only the newest value, not a growing list.
        If IO.File.Exists(modeFile) = True Then
            IO.File.Delete(modeFile)
        End If
        Dim modeWriter = My.Computer.FileSystem.OpenTextFileWriter(modeFile, True)
        modeWriter.WriteLine(ItemModeCmb.Text)
        modeWriter.Close()
        Dim unitFile As String = Dir + "\Unit.dll"
        If IO.File.Exists(unitFile) = True Then
            IO.File.Delete(unitFile)
        End If
        Dim unitWriter = My.Computer.FileSystem.OpenTextFileWriter(unitFile, True)
        unitWriter.WriteLine(UnitCmb.Text)
        unitWriter.Close()
        Dim manufacturerFile As String = Dir + "\Manufacturer.dll"
        If IO.File.Exists(manufacturerFile) = True Then
            IO.File.Delete(manufacturerFile)
        End If
        Dim manufacturerWriter = My.Computer.FileSystem.OpenTextFileWriter(manufacturerFile, True)
        manufacturerWriter.WriteLine(ManufactCmb.Text)
        manufacturerWriter.Close()
        Dim categoryFile As String = Dir + "\Category.dll"
        If IO.File.Exists(categoryFile) = True Then
            IO.File.Delete(categoryFile)
        End If
        Dim categoryWriter = My.Computer.FileSystem.OpenTextFileWriter(categoryFile, True)
        categoryWriter.WriteLine(CategoryCmb.Text)
        categoryWriter.Close()
        Dim rackFile As String = Dir + "\Rack.dll"
        If IO.File.Exists(rackFile) = True Then
            IO.File.Delete(rackFile)
        End If
        Dim rackWriter = My.Computer.FileSystem.OpenTextFileWriter(rackFile, True)
        rackWriter.WriteLine(RackCmb.Text)
        rackWriter.Close()
        Dim taxClassFile As String = Dir + "\TaxClass.dll"
        If IO.File.Exists(taxClassFile) = True Then
            IO.File.Delete(taxClassFile)
        End If
        Dim taxClassWriter = My.Computer.FileSystem.OpenTextFileWriter(taxClassFile, True)
        taxClassWriter.WriteLine(TaxClassCmb.Text)
        taxClassWriter.Close()
        Dim expiryFile As String = Dir + "\ExpiryDT.dll"
        If IO.File.Exists(expiryFile) = True Then
            IO.File.Delete(expiryFile)
        End If
        Dim expiryWriter = My.Computer.FileSystem.OpenTextFileWriter(expiryFile, True)
        expiryWriter.WriteLine(ExpiryCmb.Text)
        expiryWriter.Close()
    End Sub

    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortKeysToolStripMenuItem.Click
        ' Shows whatever text MessageTxt holds as the shortcut key help.
        MsgBox(MessageTxt.Text, MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs) Handles SrvReminderTxt.TextChanged
        ' Runs only when the reminder value reads as nonzero. The due title then decides the
        ' checkbox: Next Service, AMC Expiry and Insurance Expiry tick it, while an empty title
        ' and Warranty Till clear it. Any other title leaves it unchanged.
        If Val(SrvReminderTxt.Text) <> 0R Then
            If String.Compare(DueTittleCmb.Text, "", False) = 0 Then
                ReminderChk.Checked = False
            End If
            If String.Compare(DueTittleCmb.Text, "Next Service", False) = 0 Then
                ReminderChk.Checked = True
            End If
            If String.Compare(DueTittleCmb.Text, "Warranty Till", False) = 0 Then
                ReminderChk.Checked = False
            End If
            If String.Compare(DueTittleCmb.Text, "AMC Expiry", False) = 0 Then
                ReminderChk.Checked = True
            End If
            If String.Compare(DueTittleCmb.Text, "Insurance Expiry", False) = 0 Then
                ReminderChk.Checked = True
            End If
        End If
    End Sub

    Private Sub TaxClassCmb_LostFocus(sender As Object, e As EventArgs) Handles TaxClassCmb.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub TaxClassCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxClassCmb.SelectedIndexChanged
        ' Picking a different tax class reformats every numeric box right away, not just when
        ' focus moves on.
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub WholeSaleRateTxt_LostFocus(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub WholeSaleRateTxt_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.TextChanged
    End Sub

    Private Sub maxratepercentage_TextChanged(sender As Object, e As EventArgs) Handles maxratepercentage.TextChanged
        ' Nothing changes while the cost rate is zero or blank. With a cost rate, a zero or blank
        ' percentage sets the maximum rate to "0". Otherwise the maximum rate becomes cost plus
        ' that percentage. For example, a cost of 50 and 20 percent give 60.
        If Val(CostRateTxt.Text) <> 0R Then
            If Val(maxratepercentage.Text) <> 0R Then
                Dim st As String
                st = CStr(Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100R)
                MaxRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st))
            Else
                MaxRateTxt.Text = "0"
            End If
        End If
    End Sub

    Private Sub minratepercentage_TextChanged(sender As Object, e As EventArgs) Handles minratepercentage.TextChanged
        ' Works the same way as the maximum rate handler, but for the minimum rate. For example, a
        ' cost of 80 and 5 percent give 84, and a blank percentage writes "0".
        If Val(CostRateTxt.Text) <> 0R Then
            If Val(minratepercentage.Text) <> 0R Then
                Dim st As String
                st = CStr(Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100R)
                MinRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st))
            Else
                MinRateTxt.Text = "0"
            End If
        End If
    End Sub

    Private Sub mrppercentage_TextChanged(sender As Object, e As EventArgs) Handles mrppercentage.TextChanged
        ' Works the same way for the MRP. For example, a cost of 100 and 25 percent give 125. The
        ' result is not formatted until a formatting pass runs.
        If Val(CostRateTxt.Text) <> 0R Then
            If Val(mrppercentage.Text) <> 0R Then
                Dim st As String
                st = CStr(Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100R)
                MRPTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st))
            Else
                MRPTxt.Text = "0"
            End If
        End If
    End Sub

    Private Sub wsrpercentage_TextChanged(sender As Object, e As EventArgs) Handles wsrpercentage.TextChanged
        ' Works the same way for the wholesale rate. For example, a cost of 200 and 10 percent
        ' give 220, while clearing the percentage writes "0". The cost rate handler instead leaves
        ' the rate as it was when the percentage is zero.
        If Val(CostRateTxt.Text) <> 0R Then
            If Val(wsrpercentage.Text) <> 0R Then
                Dim st As String
                st = CStr(Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100R)
                WholeSaleRateTxt.Text = CStr(Val(CostRateTxt.Text) + Val(st))
            Else
                WholeSaleRateTxt.Text = "0"
            End If
        End If
    End Sub

End Class
