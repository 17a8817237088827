' Captures the widths currently shown in two grids on the MainTransaction2 form, stores them in
' this form's width text boxes, then saves and closes. A single click handler reads fixed column
' indexes, first from TransactionsTBLDataGridView and then from ItemHeadTblDataGridView. Each
' width goes into a matching text box, or 0 when that column is hidden. After both grids are read,
' the handler hides the item search grid and commits pending edits through form validation and
' VoucherSettingTBLBindingSource. It then writes the dataset to the database with
' TableAdapterManager. All text boxes are filled before Validate and EndEdit, so any control bound
' to that binding source has its new value committed before the save.
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block follows one pattern: check Visible on a column picked by its position in the
    ''' Columns collection, then copy Width or 0. The positions are hard-coded, so adding, removing
    ''' or reordering columns in either grid's Columns collection makes a text box receive another
    ''' column's width. An index at or beyond the column count throws ArgumentOutOfRangeException
    ''' before anything is saved. Dragging columns on screen changes only DisplayIndex, so it does
    ''' not change which column an index reads.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' My.Forms.MainTransaction2 is the default instance. If none exists yet, accessing it
        ' creates a new one, and its widths would then be designer values rather than widths the
        ' user set.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = True) Then
            ' Width is an Integer. Val turns it into a Double, and the assignment turns that back
            ' into text, so a width of 120 is stored as "120".
            WSnoTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(14).Width)
        Else
            ' A hidden column records 0 instead of its real width. A DataGridView column cannot be
            ' narrower than its MinimumWidth, which is at least 2, so 0 never comes from a visible
            ' column and reading 0 back shows the column was hidden when captured.
            WSnoTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = True) Then
            WDefLangTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(16).Width)
        Else
            WDefLangTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True) Then
            WItemCodeTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(17).Width)
        Else
            WItemCodeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True) Then
            WBarCodeTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(18).Width)
        Else
            WBarCodeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = True) Then
            WModeTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(19).Width)
        Else
            WModeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = True) Then
            WUnitTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(20).Width)
        Else
            WUnitTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = True) Then
            WCategoryTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(21).Width)
        Else
            WCategoryTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = True) Then
            WManufacurerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(22).Width)
        Else
            WManufacurerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = True) Then
            WRackTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(23).Width)
        Else
            WRackTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True) Then
            WBatchCodeTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(24).Width)
        Else
            WBatchCodeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = True) Then
            WExpDateTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(25).Width)
        Else
            WExpDateTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = True) Then
            WTaxClassTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(26).Width)
        Else
            WTaxClassTextBox.Text = 0
        End If
        ' Indexes 15, 27, 29 and 30 are not read anywhere in this handler, so those columns'
        ' widths are not captured.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = True) Then
            WQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(28).Width)
        Else
            WQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = True) Then
            WRateTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(31).Width)
        Else
            WRateTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True) Then
            WDiscPerPerQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(32).Width)
        Else
            WDiscPerPerQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True) Then
            WDiscAmtPerQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(33).Width)
        Else
            WDiscAmtPerQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = True) Then
            WTaxablePerQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(34).Width)
        Else
            WTaxablePerQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = True) Then
            WTaxPerQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(35).Width)
        Else
            WTaxPerQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = True) Then
            WWithTaxPerQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(36).Width)
        Else
            WWithTaxPerQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = True) Then
            WSGSTPerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(37).Width)
        Else
            WSGSTPerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = True) Then
            WSGSTAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(38).Width)
        Else
            WSGSTAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = True) Then
            WCGSTPerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(39).Width)
        Else
            WCGSTPerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = True) Then
            WCGSTAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(40).Width)
        Else
            WCGSTAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = True) Then
            WIGSTPerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(41).Width)
        Else
            WIGSTPerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = True) Then
            WIGSTAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(42).Width)
        Else
            WIGSTAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = True) Then
            WCESSPerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(43).Width)
        Else
            WCESSPerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = True) Then
            WCESSAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(44).Width)
        Else
            WCESSAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = True) Then
            WGrandTotalTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(45).Width)
        Else
            WGrandTotalTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = True) Then
            WDiscTotalTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(46).Width)
        Else
            WDiscTotalTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = True) Then
            WTaxableTotalTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(47).Width)
        Else
            WTaxableTotalTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = True) Then
            WTaxTotalTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(48).Width)
        Else
            WTaxTotalTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = True) Then
            WNetAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(49).Width)
        Else
            WNetAmtTextBox.Text = 0
        End If
        ' The sequence jumps from 49 to 64 here, and the next transaction-grid columns read are 64
        ' to 71 and then 96 to 101.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = True) Then
            WItemDescriptionTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(64).Width)
        Else
            WItemDescriptionTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = True) Then
            WImportingReferenceTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(65).Width)
        Else
            WImportingReferenceTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = True) Then
            WPartyItemReferenceTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(66).Width)
        Else
            WPartyItemReferenceTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = True) Then
            WWarrantyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(67).Width)
        Else
            WWarrantyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = True) Then
            WCountryOfOriginTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(68).Width)
        Else
            WCountryOfOriginTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = True) Then
            WCustomize1TextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(69).Width)
        Else
            WCustomize1TextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = True) Then
            WCustomize2TextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(70).Width)
        Else
            WCustomize2TextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = True) Then
            WCustomize3TextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(71).Width)
        Else
            WCustomize3TextBox.Text = 0
        End If
        ' Indexes 96 to 101 are three pairs of adjacent columns, each pair filling a Per text box
        ' and an Amt text box.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = True) Then
            WUpdRetailPricePerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(96).Width)
        Else
            WUpdRetailPricePerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = True) Then
            WUpdRetailPriceAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(97).Width)
        Else
            WUpdRetailPriceAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = True) Then
            WUpdWholesalePricePerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(98).Width)
        Else
            WUpdWholesalePricePerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = True) Then
            WUpdWholesalePriceAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(99).Width)
        Else
            WUpdWholesalePriceAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = True) Then
            WUpdMRPPerTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(100).Width)
        Else
            WUpdMRPPerTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = True) Then
            WUpdMRPAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(101).Width)
        Else
            WUpdMRPAmtTextBox.Text = 0
        End If
        ' Column 50 is read out of numeric order, after 101. Each block stands alone, so the order
        ' of blocks affects only which text boxes are already filled if a later index throws.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True) Then
            WCostRateTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(50).Width)
        Else
            WCostRateTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = True) Then
            WFreeQtyTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(111).Width)
        Else
            WFreeQtyTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = True) Then
            WFreeAmtTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(112).Width)
        Else
            WFreeAmtTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True) Then
            WCostPlusTaxTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(116).Width)
        Else
            WCostPlusTaxTextBox.Text = 0
        End If
        ' Column 10 is the lowest transaction-grid index read here, yet it comes near the end. As
        ' with column 50, moving this block changes nothing else.
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True) Then
            WEmployeeTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(10).Width)
        Else
            WEmployeeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True) Then
            WLineDescriptionTextBox.Text = Val(My.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns(56).Width)
        Else
            WLineDescriptionTextBox.Text = 0
        End If


        ' From here the source is ItemHeadTblDataGridView, a separate grid with its own column
        ' numbering, so index 14 here and index 14 above are different columns.
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = True) Then
            WSearchDefLangTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(2).Width)
        Else
            WSearchDefLangTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = True) Then
            WSearchItemCodeTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(3).Width)
        Else
            WSearchItemCodeTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = True) Then
            WSearchBarcodeTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(4).Width)
        Else
            WSearchBarcodeTextBox.Text = 0
        End If
        ' Indexes 5 to 10 of the item grid are skipped; only 2 to 4 and 11 to 14 are captured.
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = True) Then
            WSearchCostTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(11).Width)
        Else
            WSearchCostTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = True) Then
            WSearchRetailTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(12).Width)
        Else
            WSearchRetailTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = True) Then
            WSearchWholeSaleTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(13).Width)
        Else
            WSearchWholeSaleTextBox.Text = 0
        End If
        If (My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = True) Then
            WSearchMRPTextBox.Text = Val(My.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns(14).Width)
        Else
            WSearchMRPTextBox.Text = 0
        End If

        ' The item search grid is hidden only after its columns have been read. Hiding the grid
        ' does not change any column's own Visible flag, but the grid stays hidden on
        ' MainTransaction2 after this dialog closes.
        My.Forms.MainTransaction2.ItemHeadTblDataGridView.Visible = False
        ' Validate validates the control that has focus, so a value still being edited in a text
        ' box is committed before the binding source's edit is ended.
        Me.Validate()
        ' EndEdit applies the pending edit on the current row of VoucherSettingTBLBindingSource to
        ' the dataset. Without it, UpdateAll would not see changes still held in that pending
        ' edit.
        Me.VoucherSettingTBLBindingSource.EndEdit()
        ' UpdateAll sends every changed table in the dataset to the database, not only the voucher
        ' settings. Any other pending edits in DordaFenDBDataSet are written at the same time.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Close runs only if UpdateAll returns. If the save throws, the exception leaves this
        ' handler and the form stays open with the captured values still in its text boxes.
        Me.Close()
    End Sub


End Class
