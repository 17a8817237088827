' The item edit screen: alternatives kept on save and the unit button's unit added, each done
' through the program's own forms and read back.
Public Class ItemEditTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' Head Creation > Item Head opens the item list; the user finds the item by its code, selects
    ' it and presses Edit, which opens EditItemFrm with the item's values in its boxes.
    Private Shared Function EditFromItemList(main As MdiMainFrm, code As String) As EditItemFrm
        Dim forms = Global.DordaFen.My.MyProject.Forms
        If forms.MainTransaction2.Visible Then forms.MainTransaction2.Close()
        If forms.ProductListFrm.Visible Then forms.ProductListFrm.Close()
        If Not main.Visible Then main.Show()
        Pump(0.3)
        main.ItemHeadToolStripMenuItem.PerformClick()
        Dim list = forms.ProductListFrm
        Pump(3, Function() list.Visible)
        list.ItemSearchModeComboBox.Text = "Item Code Search"
        list.SearchText2.Text = code
        Pump(2, Function() list.ItemHeadTblDataGridView.Rows.Count = 1)
        list.ItemHeadTblDataGridView.CurrentCell = list.ItemHeadTblDataGridView.Rows(0).Cells(0)
        list.EditBtn.PerformClick()
        Pump(3, Function() forms.EditItemFrm.Visible)
        Return forms.EditItemFrm
    End Function

    ' EditItemFrm.SaveBtn2_Click: an item whose code and name are edited keeps its alternative
    ' links (AlternativeItems) pointing at it, on both sides, under its new code and name.
    <Fact>
    Public Sub EditedItemKeepsItsAlternatives()
        Dim main = MainWindow.Open()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim unit = Unique("U"), tax = Unique("TX")
        VExec("INSERT INTO UnitTbl (UnitName) VALUES (@p0)", unit)
        VExec("INSERT INTO TaxHeadTbl (TaxSpecifcID, PurchaseVATPer, SalesVatPer, SGSTPer, CGSTPer, IGSTPer, CessPer) VALUES (@p0, 0, 0, 0, 0, 0, 0)", tax)
        Dim master = NewItem(10, 12), alt = NewItem(20, 25)
        Dim masterCode = CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", master).Rows(0)(0))
        Dim altCode = CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", alt).Rows(0)(0))
        ' The alternative is linked both ways: as the master's alternative and as a master itself.
        VExec("INSERT INTO AlternativeItems (AlMasterItemCode, AlItemCode, AlItemName) VALUES (@p0, @p1, @p2)", masterCode, altCode, alt)
        VExec("INSERT INTO AlternativeItems (AlMasterItemCode, AlItemCode, AlItemName) VALUES (@p0, @p1, @p2)", altCode, masterCode, master)

        ' The item's unit and tax class are ones the edit form lists; it sells by the piece and in
        ' boxes of 6 (Unit Conversion), so the rename carries its two conversion rows along.
        VExec("INSERT INTO UnitTbl (UnitName) SELECT 'Unit Conversion' WHERE NOT EXISTS (SELECT UnitID FROM UnitTbl WHERE UnitName = 'Unit Conversion')")
        VExec("UPDATE ItemHeadTbl SET ItemUnit = 'Unit Conversion', ItemTAXClass = @p1 WHERE ItemCode = @p2", unit, tax, altCode)
        VExec("INSERT INTO UnitConvertionHead (ConvItemCode, ConvMainUnit, ConvtedUnit, ConvUnitOfMessure, ConvCostPrice, ConvRetailPrice, ConvWholesalePrice, ConvMRP, ConvBarcode, ConvItemName, ConvLastCost, ConvAverageCost, ConvLandingCost) VALUES (@p0, 'BOX', 6, @p1, 120, 150, 140, 160, @p2, @p3, 0, 0, 0)", altCode, unit, altCode & "B", alt & " BOX")
        VExec("INSERT INTO UnitConvertionHead (ConvItemCode, ConvMainUnit, ConvtedUnit, ConvUnitOfMessure, ConvCostPrice, ConvRetailPrice, ConvWholesalePrice, ConvMRP, ConvBarcode, ConvItemName, ConvLastCost, ConvAverageCost, ConvLandingCost) VALUES (@p0, @p1, 1, @p1, 20, 25, 24, 27, @p2, @p3, 0, 0, 0)", altCode, unit, altCode & "P", alt & " " & unit)

        ' The item list opens the edit form with the item's values in its boxes; the user changes
        ' the name and the code.
        Dim frm = EditFromItemList(main, altCode)
        Pump(1)
        Dim newCode = Unique("N"), newName = "Item " & newCode
        frm.ItemNameTxt.Text = newName
        frm.ItemCodeTxt.Text = newCode
        frm.SaveBtn2.PerformClick()
        Dim saved = Pump(10, Function() Not frm.Visible)
        Dim shown = forms.MsgForm.MsgLabel.Text
        If frm.Visible Then frm.Close()
        forms.ProductListFrm.Close()
        Pump(0.5)
        Assert.True(saved, "the form stayed open: " & shown & String.Join("; ", Messages))

        Assert.Equal(newCode, VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", newName).Rows(0)(0))
        Dim asAlternative = VTable("SELECT AlItemCode, AlItemName FROM AlternativeItems WHERE AlMasterItemCode = @p0", masterCode)
        Assert.Equal(1, asAlternative.Rows.Count)
        Assert.Equal(newCode, asAlternative.Rows(0)(0))
        Assert.Equal(newName, asAlternative.Rows(0)(1))
        Assert.Equal(1, VTable("SELECT AlID FROM AlternativeItems WHERE AlMasterItemCode = @p0 AND AlItemCode = @p1", newCode, masterCode).Rows.Count)
        Assert.Equal(0, VTable("SELECT AlID FROM AlternativeItems WHERE AlMasterItemCode = @p0 OR AlItemCode = @p0", altCode).Rows.Count)
        ' The box and the piece are stored once each under the new code.
        Assert.Equal(2, VTable("SELECT ConvID FROM UnitConvertionHead WHERE ConvItemCode = @p0 OR ConvItemCode = @p1", newCode, altCode).Rows.Count)
    End Sub

    ' EditItemFrm.Button8_Click (the C# picks modal or MDI child by InterFaceTxt; the VB shows the
    ' form on top in either interface): the unit button beside the unit box opens NewUnit, and the
    ' unit saved there is stored and becomes the item's unit on the edit form.
    <Fact>
    Public Sub UnitButtonOnItemEditAddsTheUnitItShows()
        Dim main = MainWindow.Open()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim item = NewItem(10, 12)
        Dim frm = EditFromItemList(main, CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", item).Rows(0)(0)))
        Pump(1)
        frm.Button8.PerformClick()
        Dim opened = Pump(3, Function() forms.NewUnit.Visible)
        Dim unit = Unique("U")
        If opened Then
            forms.NewUnit.UnitNewText.Text = unit
            forms.NewUnit.SaveAndNew.PerformClick()
            Pump(3, Function() Not forms.NewUnit.Visible)
        End If
        Dim shown = frm.UnitCmb.Text
        If forms.NewUnit.Visible Then forms.NewUnit.Close()
        frm.Close()
        forms.ProductListFrm.Close()
        Pump(0.5)

        Assert.True(opened)
        Assert.Equal(1, VTable("SELECT UnitID FROM UnitTbl WHERE UnitName = @p0", unit).Rows.Count)
        Assert.Equal(unit, shown)
    End Sub
    ' EditItemFrm.SaveBtn2_Click: an edit whose cost rate can't be stored (a letter typed into it)
    ' changes nothing of the item, and Save is offered again for the corrected rate.
    <Fact>
    Public Sub EditThatCannotBeStoredLeavesTheItemAsItWas()
        Dim main = MainWindow.Open()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim unit = Unique("U"), tax = Unique("TX")
        VExec("INSERT INTO UnitTbl (UnitName) VALUES (@p0)", unit)
        VExec("INSERT INTO TaxHeadTbl (TaxSpecifcID, PurchaseVATPer, SalesVatPer, SGSTPer, CGSTPer, IGSTPer, CessPer) VALUES (@p0, 0, 0, 0, 0, 0, 0)", tax)
        Dim item = NewItem(10, 12)
        Dim code = CStr(VTable("SELECT ItemCode FROM ItemHeadTbl WHERE ItemName = @p0", item).Rows(0)(0))
        VExec("UPDATE ItemHeadTbl SET ItemUnit = @p0, ItemTAXClass = @p1 WHERE ItemCode = @p2", unit, tax, code)
        Dim frm = EditFromItemList(main, code)
        Pump(1)
        frm.ItemNameTxt.Text = item & " New"
        frm.CostRateTxt.Text = "1O"
        Dim failed = Record.Exception(Sub() frm.SaveBtn2.PerformClick())
        Dim canSave = frm.SaveBtn2.Enabled
        frm.Close()
        forms.ProductListFrm.Close()
        Pump(0.5)

        Assert.NotNull(failed)
        Assert.Equal(item, VTable("SELECT ItemName FROM ItemHeadTbl WHERE ItemCode = @p0", code).Rows(0)(0))
        Assert.True(canSave)
    End Sub
End Class
