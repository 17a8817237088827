' Copies the current column layout of two grids on MainTransaction2, the transaction entry grid
' and the item search grid, into this form's width text boxes, and then saves it through the
' form's dataset. The button handler checks each column's own Visible flag and writes either the
' column's pixel width or 0 into the text box paired with that fixed index. Several of these text
' boxes have TextChanged handlers elsewhere in the class, so filling them also re-applies each
' width to its column and sets the matching check box. After all columns are read, the search grid
' is hidden. The binding source is then committed, TableAdapterManager.UpdateAll writes the
' dataset, and the form closes, in that order.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits Form

    ''' <summary>
    ''' Copies the current width of each column in MainTransaction2's entry grid and item search
    ''' grid into its own text box, then saves and closes. Each text box is paired with one fixed
    ''' column index. If columns are inserted, removed or reordered in either grid, widths land in
    ''' the wrong setting without any error. An index past the end of a Columns collection throws
    ''' ArgumentOutOfRangeException, and then nothing is saved.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' A hidden column is stored as 0 instead of its width, so a saved 0 marks that column as
        ' hidden. A visible column can never be narrower than its MinimumWidth, which the grid
        ' keeps at 2 or more, so a visible column is never stored as 0. Only the column's own
        ' Visible flag is checked, not whether the grid itself is shown.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = True Then
            ' Width is an Integer. Val turns it into a Double, and assigning that to Text renders
            ' it as a whole number, e.g. a width of 120 gives "120".
            WSnoTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(14).Width)
        Else
            ' Assigning the Integer 0 to Text stores the string "0". The TextChanged handlers of
            ' this class also read a 0 width as hidden, so both meanings agree.
            WSnoTextBox.Text = 0
        End If
        ' Index 15 lies between 14 and 16 but is never read, so no width for it is captured or
        ' saved.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = True Then
            WDefLangTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(16).Width)
        Else
            WDefLangTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True Then
            WItemCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(17).Width)
        Else
            WItemCodeTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True Then
            WBarCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(18).Width)
        Else
            WBarCodeTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = True Then
            WModeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(19).Width)
        Else
            WModeTextBox.Text = 0
        End If

        ' If a later Columns lookup throws, the boxes already filled, like this one, keep their
        ' new text on the form. Nothing reaches the database, because UpdateAll is never reached.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = True Then
            WUnitTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(20).Width)
        Else
            WUnitTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = True Then
            WCategoryTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(21).Width)
        Else
            WCategoryTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = True Then
            WManufacurerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(22).Width)
        Else
            WManufacurerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = True Then
            WRackTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(23).Width)
        Else
            WRackTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True Then
            WBatchCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(24).Width)
        Else
            WBatchCodeTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = True Then
            WExpDateTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(25).Width)
        Else
            WExpDateTextBox.Text = 0
        End If


        If MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = True Then
            WTaxClassTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(26).Width)
        Else
            WTaxClassTextBox.Text = 0
        End If
        ' The step from 26 to 28, and below from 28 to 31, skips columns 27, 29 and 30, so their
        ' widths are neither read nor saved.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = True Then
            WQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(28).Width)
        Else
            WQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = True Then
            WRateTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(31).Width)
        Else
            WRateTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True Then
            WDiscPerPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(32).Width)
        Else
            WDiscPerPerQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True Then
            WDiscAmtPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(33).Width)
        Else
            WDiscAmtPerQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = True Then
            WTaxablePerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(34).Width)
        Else
            WTaxablePerQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = True Then
            WTaxPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(35).Width)
        Else
            WTaxPerQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = True Then
            WWithTaxPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(36).Width)
        Else
            WWithTaxPerQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = True Then
            WSGSTPerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(37).Width)
        Else
            WSGSTPerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = True Then
            WSGSTAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(38).Width)
        Else
            WSGSTAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = True Then
            WCGSTPerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(39).Width)
        Else
            WCGSTPerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = True Then
            WCGSTAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(40).Width)
        Else
            WCGSTAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = True Then
            WIGSTPerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(41).Width)
        Else
            WIGSTPerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = True Then
            WIGSTAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(42).Width)
        Else
            WIGSTAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = True Then
            WCESSPerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(43).Width)
        Else
            WCESSPerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = True Then
            WCESSAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(44).Width)
        Else
            WCESSAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = True Then
            WGrandTotalTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(45).Width)
        Else
            WGrandTotalTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = True Then
            WDiscTotalTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(46).Width)
        Else
            WDiscTotalTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = True Then
            WTaxableTotalTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(47).Width)
        Else
            WTaxableTotalTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = True Then
            WTaxTotalTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(48).Width)
        Else
            WTaxTotalTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = True Then
            WNetAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(49).Width)
        Else
            WNetAmtTextBox.Text = 0
        End If
        ' Between 49 and 64, only 50 and 56 are read, both further down. Each text box still names
        ' exactly one column, so a gap in the numbers only means that column has no setting here.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = True Then
            WItemDescriptionTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(64).Width)
        Else
            WItemDescriptionTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = True Then
            WImportingReferenceTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(65).Width)
        Else
            WImportingReferenceTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = True Then
            WPartyItemReferenceTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(66).Width)
        Else
            WPartyItemReferenceTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = True Then
            WWarrantyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(67).Width)
        Else
            WWarrantyTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = True Then
            WCountryOfOriginTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(68).Width)
        Else
            WCountryOfOriginTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = True Then
            WCustomize1TextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(69).Width)
        Else
            WCustomize1TextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = True Then
            WCustomize2TextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(70).Width)
        Else
            WCustomize2TextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = True Then
            WCustomize3TextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(71).Width)
        Else
            WCustomize3TextBox.Text = 0
        End If

        ' The width is stored exactly as the grid reports it, e.g. 45 stays "45", because nothing
        ' in this handler rounds, clamps or applies a default.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = True Then
            WUpdRetailPricePerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(96).Width)
        Else
            WUpdRetailPricePerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = True Then
            WUpdRetailPriceAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(97).Width)
        Else
            WUpdRetailPriceAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = True Then
            WUpdWholesalePricePerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(98).Width)
        Else
            WUpdWholesalePricePerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = True Then
            WUpdWholesalePriceAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(99).Width)
        Else
            WUpdWholesalePriceAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = True Then
            WUpdMRPPerTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(100).Width)
        Else
            WUpdMRPPerTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = True Then
            WUpdMRPAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(101).Width)
        Else
            WUpdMRPAmtTextBox.Text = 0
        End If
        ' Each pair of column and text box stands on its own, so the order of these blocks does
        ' not matter; index 50 coming after 101 changes nothing.
        If MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True Then
            ' WCostRateTextBox has a TextChanged handler, so if this assignment changes its text,
            ' that handler runs at once. A nonzero width shows column 50, passes the text to
            ' SetColumnWidth and ticks CostPriceChk, whose own handler applies the text again if
            ' the box was unticked. A 0 unticks the box and hides the column. The value written
            ' back is the width just read, so e.g. 120 goes back to the grid as "120".
            WCostRateTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(50).Width)
        Else
            WCostRateTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = True Then
            ' The same write-back runs for WFreeQtyTextBox and column 111. Below it also runs for
            ' 112, 116, 10, 56, 76, 127 and 125, each through its own TextChanged handler and
            ' check box.
            WFreeQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(111).Width)
        Else
            WFreeQtyTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = True Then
            WFreeAmtTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(112).Width)
        Else
            WFreeAmtTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True Then
            WCostPlusTaxTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(116).Width)
        Else
            WCostPlusTaxTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True Then
            WEmployeeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(10).Width)
        Else
            WEmployeeTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True Then
            WLineDescriptionTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(56).Width)
        Else
            WLineDescriptionTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(76).Visible = True Then
            WStockLocationTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(76).Width)
        Else
            WStockLocationTextBox.Text = 0
        End If

        If MainTransaction2.TransactionsTBLDataGridView.Columns(129).Visible = True Then
            ' WPictureTextBox's TextChanged handler sizes both columns 129 and 130 from this one
            ' text. Capturing column 129 at e.g. 80 therefore also sets column 130 to 80 when the
            ' text changes. A hidden 129 writes 0, which hides 130 as well. Column 130 is never
            ' read here, so its own width is never saved.
            WPictureTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(129).Width)
        Else
            WPictureTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(127).Visible = True Then
            WLandingCostTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(127).Width)
        Else
            WLandingCostTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(125).Visible = True Then
            WAverageCostTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(125).Width)
        Else
            WAverageCostTextBox.Text = 0
        End If
        If MainTransaction2.TransactionsTBLDataGridView.Columns(123).Visible = True Then
            WLastCostTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(123).Width)
        Else
            WLastCostTextBox.Text = 0
        End If


        ' From here the indices refer to ItemHeadTblDataGridView, which has its own column
        ' numbering. Index 2 here is not column 2 of the entry grid.
        If MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = True Then
            WSearchDefLangTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(2).Width)
        Else
            WSearchDefLangTextBox.Text = 0
        End If
        If MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = True Then
            WSearchItemCodeTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(3).Width)
        Else
            WSearchItemCodeTextBox.Text = 0
        End If

        If MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = True Then
            WSearchBarcodeTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(4).Width)
        Else
            WSearchBarcodeTextBox.Text = 0
        End If
        If MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = True Then
            WSearchCostTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(11).Width)
        Else
            WSearchCostTextBox.Text = 0
        End If

        If MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = True Then
            ' WSearchRetailTextBox, WSearchWholeSaleTextBox and WSearchMRPTextBox have TextChanged
            ' handlers. Writing the widths of columns 12, 13 and 14 therefore re-applies each one
            ' to the item grid and sets chkretail, chkwholesale or chkmrp to match, all before the
            ' grid is hidden below.
            WSearchRetailTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(12).Width)
        Else
            WSearchRetailTextBox.Text = 0
        End If
        If MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = True Then
            ' If chkwholesale turns from unticked to ticked here, its handler finds a nonzero
            ' width. It reapplies the width to column 13 and leaves this text unchanged, so the
            ' captured value survives.
            WSearchWholeSaleTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(13).Width)
        Else
            WSearchWholeSaleTextBox.Text = 0
        End If
        If MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = True Then
            WSearchMRPTextBox.Text = Val(MainTransaction2.ItemHeadTblDataGridView.Columns(14).Width)
        Else
            WSearchMRPTextBox.Text = 0
        End If

        ' The search grid is hidden only after its widths have been read above. Hiding the grid
        ' does not change its columns' Visible flags, so the saved values would be the same either
        ' way. The grid stays hidden on MainTransaction2 after this form closes.
        MainTransaction2.ItemHeadTblDataGridView.Visible = False
        ' Validate and EndEdit must run before UpdateAll. UpdateAll writes only rows the DataSet
        ' marks as added, modified or deleted. A value still held as a pending edit in
        ' VoucherSettingTBLBindingSource is not yet in the row, so skipping either step can save
        ' the old widths.
        Me.Validate()
        ' EndEdit pushes the text box values into the current row of
        ' VoucherSettingTBLBindingSource. Only then can UpdateAll see that row as modified.
        Me.VoucherSettingTBLBindingSource.EndEdit()
        ' If the database update throws, the exception leaves this handler before Close, so the
        ' form stays open with the widths it read still in its text boxes.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Close runs only after UpdateAll returns. Any grid changes made by the TextChanged
        ' handlers while the boxes were filled stay on MainTransaction2 whether the save succeeds
        ' or not.
        Me.Close()
    End Sub

End Class
End Namespace
