' Keeps the width boxes and checkboxes on this form in step with columns of two grids on
' MainTransaction2, and resets the form's settings to defaults. Each column has a pair of
' handlers. The checkbox handler puts 100 into a box that reads as zero when checked, and writes 0
' when unchecked. The text handler shows or hides the column, applies the width and sets the
' checkbox to match. Each handler writes the other's control, so they trigger each other; the
' chain ends because WinForms raises CheckedChanged only when Checked actually changes. The link
' handler writes fixed widths and voucher-type defaults into the form's controls.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits Form

    ''' <summary>
    ''' Works in three stages on column 123 of TransactionsTBLDataGridView. First it makes the box
    ''' agree with the checkbox, then it reapplies or clears the width, and last it sets visibility
    ''' from the box's final value. Checking with 0 in the box writes 100, which runs the text
    ''' handler first. That handler shows the column at width 100 and sets Checked to True. Checked
    ''' is already True, so this handler is not entered again.
    ''' </summary>
    Private Sub LastCostChk_CheckedChanged(sender As Object, e As EventArgs) Handles LastCostChk.CheckedChanged

        ' Val reads only the leading number, so "0" and "abc" both count as zero while "12abc"
        ' counts as 12. The integers assigned to Text below become "100" and "0" through implicit
        ' conversion.
        If Val(WLastCostTextBox.Text) = 0 Then
            If LastCostChk.Checked = True Then
                WLastCostTextBox.Text = 100
            Else
                WLastCostTextBox.Text = 0
            End If
        End If

        ' This branch sees a non-zero box in either checkbox state, because the first step changed
        ' only boxes that read as zero.
        If Val(WLastCostTextBox.Text) <> 0 Then
            If LastCostChk.Checked = True Then
                ' When the box already holds a non-zero width and the checkbox is checked, that
                ' width is applied to the grid column within its limits and the box keeps the
                ' text as typed. Right after the step above, this applies the 100 again, so
                ' nothing changes.
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123), WLastCostTextBox.Text)
            Else
                ' Unchecking always ends with a zero box, and the typed width is thrown away
                ' rather than kept for the next check. Writing 0 runs the text handler, which
                ' hides the column before the last stage hides it again.
                WLastCostTextBox.Text = 0
            End If
        End If

        ' Visibility comes from the box after both steps above, so it ends up matching the
        ' checkbox. Checked always leaves a non-zero box, which shows the column; unchecked always
        ' leaves 0, which hides it.
        If Val(WLastCostTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123), WLastCostTextBox.Text)

        End If

    End Sub

    ''' <summary>
    ''' Mirrors every change to the box, typed or assigned, into the checkbox and the grid. For
    ''' example, typing "abc" while the box is checked gives Val 0, so Checked becomes False. That
    ''' runs LastCostChk_CheckedChanged, which finds zero and unchecked and overwrites "abc" with
    ''' "0". If the checkbox was already unchecked, no event fires and "abc" stays in the box.
    ''' </summary>
    Private Sub WLastCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WLastCostTextBox.TextChanged

        If Val(WLastCostTextBox.Text) = 0 Then
            ' If this changes the checkbox state, the checkbox handler runs nested here and
            ' finishes before the Visible line below.
            LastCostChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns.Item(123), WLastCostTextBox.Text)
            ' The checkbox is set after the width. The nested checkbox handler then finds a
            ' non-zero box and only reapplies the width instead of writing 100. For example,
            ' typing "150" while unchecked shows the column at 150, and the checkbox handler
            ' applies 150 twice more.
            LastCostChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Restores defaults across the whole form in one click. It first sets fixed widths for the
    ''' width boxes, then the options that do not depend on voucher type. After that come the print
    ''' headings, price list, tax category and payment mode, all chosen from VoucherTypeTextBox.
    ''' Every value goes through Text, so any change handler on these controls runs as each line
    ''' executes.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        WSnoTextBox.Text = "40"
        WItemTextBox.Text = "140"
        WDefLangTextBox.Text = "0"
        WItemCodeTextBox.Text = "90"
        WBarCodeTextBox.Text = "0"
        WModeTextBox.Text = "0"
        WUnitTextBox.Text = "40"
        WCategoryTextBox.Text = "0"
        WManufacurerTextBox.Text = "0"
        WRackTextBox.Text = "0"
        WBatchCodeTextBox.Text = "0"
        WExpDateTextBox.Text = "0"
        WTaxClassTextBox.Text = "0"
        WTaxPerTextBox.Text = "40"
        WQtyTextBox.Text = "60"
        WRateTextBox.Text = "60"
        WDiscPerPerQtyTextBox.Text = "45"
        WDiscAmtPerQtyTextBox.Text = "45"
        WTaxablePerQtyTextBox.Text = "0"
        WTaxPerQtyTextBox.Text = "0"
        WWithTaxPerQtyTextBox.Text = "0"
        WSGSTPerTextBox.Text = "0"
        WSGSTAmtTextBox.Text = "0"
        WCGSTPerTextBox.Text = "0"
        WCGSTAmtTextBox.Text = "0"
        WIGSTPerTextBox.Text = "0"
        WIGSTAmtTextBox.Text = "0"
        WCESSPerTextBox.Text = "0"
        WCESSAmtTextBox.Text = "0"
        WGrandTotalTextBox.Text = "80"
        WDiscTotalTextBox.Text = "80"
        WTaxableTotalTextBox.Text = "80"
        WTaxTotalTextBox.Text = "80"
        WNetAmtTextBox.Text = "80"
        WItemDescriptionTextBox.Text = "0"
        WImportingReferenceTextBox.Text = "0"
        WPartyItemReferenceTextBox.Text = "0"
        WWarrantyTextBox.Text = "0"
        WCountryOfOriginTextBox.Text = "0"
        WCustomize1TextBox.Text = "0"
        WCustomize2TextBox.Text = "0"
        WCustomize3TextBox.Text = "0"
        WUpdRetailPricePerTextBox.Text = "0"
        WUpdRetailPriceAmtTextBox.Text = "0"
        WUpdWholesalePricePerTextBox.Text = "0"
        WUpdWholesalePriceAmtTextBox.Text = "0"
        WUpdMRPPerTextBox.Text = "0"
        WUpdMRPAmtTextBox.Text = "0"
        WCostRateTextBox.Text = "0"
        WFreeQtyTextBox.Text = "0"
        WFreeAmtTextBox.Text = "0"
        WCostPlusTaxTextBox.Text = "0"
        WEmployeeTextBox.Text = "0"
        WLineDescriptionTextBox.Text = "0"
        WStockLocationTextBox.Text = "0"
        WPictureTextBox.Text = "0"
        WLandingCostTextBox.Text = "0"
        WAverageCostTextBox.Text = "0"
        ' If the box held a different value, this write runs WLastCostTextBox_TextChanged. That
        ' hides column 123 and unchecks LastCostChk if it was checked.
        WLastCostTextBox.Text = "0"
        ' The search widths set below do not include WSearchLastPCostTextBox,
        ' WSearchAvgCostTextBox or WSearchLandedCostTextBox, so those three keep their current
        ' widths after a reset.
        WSearchItemNameTextBox.Text = "250"
        WSearchDefLangTextBox.Text = "0"
        WSearchItemCodeTextBox.Text = "150"
        WSearchBarcodeTextBox.Text = "100"
        WSearchCostTextBox.Text = "100"
        WSearchRetailTextBox.Text = "100"
        WSearchWholeSaleTextBox.Text = "100"
        WSearchMRPTextBox.Text = "100"

        BillDiscountComboBox.Text = "Allow"
        ItemDiscountPerComboBox.Text = "Allow"
        ItemDiscountAmtComboBox.Text = "Allow"
        ZeroValueVoucherProcessComboBox.Text = "Allow"
        ChaingeVCDateAndTimeComboBox.Text = "Allow"
        CostingComboBox.Text = "Auto Update As New Cost"
        EditRateComboBox.Text = "Allow"
        NegativeStockProcessComboBox.Text = "Reject"
        MinMaxPriceVouchersComboBox.Text = "Allow"
        HoldTransactionComboBox.Text = "Enable"
        ItemwisePrintSelectionComboBox.Text = "Disable"
        SummarizeItemsOnBarcodeScanComboBox.Text = "Enable"

        ' Each heading block is a separate If that compares against the exact voucher type text,
        ' so at most one matches. A type that matches none leaves PrintModeComboBox and the three
        ' heading boxes with whatever they held before.
        If VoucherTypeTextBox.Text = "Sales" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "TAX INVOICE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Invoice No : "
        End If

        If VoucherTypeTextBox.Text = "Purchase" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE"
            ' Purchase, Sales Return and Receipt Note use "From : ". Sales, Purchase Return,
            ' Quotation, Proforma Invoice and Delivery Note use "To : ".
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Purchase No : "
        End If

        If VoucherTypeTextBox.Text = "Sales Return" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "SALES RETURN"
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Sales Return No : "
        End If

        If VoucherTypeTextBox.Text = "Purchase Return" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE RETURN"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Purchase Return No : "
        End If

        If VoucherTypeTextBox.Text = "Quotation" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "QUOTATION"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Quotaion No : "
        End If

        If VoucherTypeTextBox.Text = "Proforma Invoice" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PROFORMA INVOICE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Document No : "
        End If

        If VoucherTypeTextBox.Text = "Delivery Note" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "DELIVERY NOTE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Delivery Note No : "
        End If

        If VoucherTypeTextBox.Text = "Receipt Note" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "RECEIPT NOTE"
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Receipt Note No : "
        End If

        If VoucherTypeTextBox.Text = "Job Card" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "JOB CARD"
            ' From Job Card onward, every listed type leaves the recipient label empty.
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Job Card No : "
        End If

        If VoucherTypeTextBox.Text = "Sales Order" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "SALES ORDER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Sales Order No : "
        End If

        If VoucherTypeTextBox.Text = "Purchase Order" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE ORDER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Purchase Order No : "
        End If

        If VoucherTypeTextBox.Text = "Opening Stock" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "OPENING STOCK"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Opening Stock No : "
        End If

        If VoucherTypeTextBox.Text = "Stock Adjustment IN" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK ADJUSTMENT IN"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock IN No : "
        End If

        If VoucherTypeTextBox.Text = "Stock Adjustment OUT" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK ADJUSTMENT OUT"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock OUT No : "
        End If

        If VoucherTypeTextBox.Text = "Stock Transfer" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK TRANSFER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock Transfer No : "
        End If

        If VoucherTypeTextBox.Text = "Production" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PRODUCTION"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Production No : "
        End If

        If VoucherTypeTextBox.Text = "Physical Stock" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "Physical Stock"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Physical Stock No : "
        End If

        If VoucherTypeTextBox.Text = "Project" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PROJECT"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Project No : "
        End If

        If VoucherTypeTextBox.Text = "Location Transfer" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "LOCATION TRANSFER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Location Transfer No : "
        End If

        ' Only these seven sales-side types get the retail price list and the sales tax category.
        ' Every other value falls to the Else and gets cost price with the purchase tax category.
        ' That includes Purchase, the stock types and any text not listed anywhere; for example,
        ' "Stock Transfer" gets "Cost Price".
        If VoucherTypeTextBox.Text = "Sales" Or _
           VoucherTypeTextBox.Text = "Job Card" Or _
           VoucherTypeTextBox.Text = "Sales Return" Or _
           VoucherTypeTextBox.Text = "Delivery Note" Or _
           VoucherTypeTextBox.Text = "Sales Order" Or _
           VoucherTypeTextBox.Text = "Quotation" Or _
           VoucherTypeTextBox.Text = "Proforma Invoice" Then
            DefPriceListComboBox.Text = "Retail Price"
            DefTAXCatShortNoComboBox.Text = "Standard Rated Sales"
        Else
            DefPriceListComboBox.Text = "Cost Price"
            DefTAXCatShortNoComboBox.Text = "Standard Rated Domestic Purchases"
        End If

        ' These four defaults are set the same way for every voucher type.
        DefEmployeeComboBox.Text = "Employee"
        TaxCalcModeComboBox.Text = "Rate Excluded Tax"
        DefaultStkLocationComboBox.Text = "<Default>"
        DefaultItemSearchModeComboBox.Text = "Item Name Search"

        ' Payment mode is "Cash" only for Sales, Purchase, Sales Return and Purchase Return, and
        ' "None" for the other listed types. As with the headings, a type missing from every list
        ' keeps its previous DefMOPComboBox value.
        If VoucherTypeTextBox.Text = "Sales" Then
            DefMOPComboBox.Text = "Cash"
        End If

        If VoucherTypeTextBox.Text = "Purchase" Then
            DefMOPComboBox.Text = "Cash"
        End If

        If VoucherTypeTextBox.Text = "Sales Return" Then
            DefMOPComboBox.Text = "Cash"
        End If

        If VoucherTypeTextBox.Text = "Purchase Return" Then
            DefMOPComboBox.Text = "Cash"
        End If

        If VoucherTypeTextBox.Text = "Quotation" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Delivery Note" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Receipt Note" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Job Card" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Sales Order" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Purchase Order" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Opening Stock" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Stock Adjustment IN" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Stock Adjustment OUT" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Stock Transfer" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Production" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Physical Stock" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Project" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Location Transfer" Then
            DefMOPComboBox.Text = "None"
        End If

        If VoucherTypeTextBox.Text = "Proforma Invoice" Then
            DefMOPComboBox.Text = "None"
        End If

        ' These run after all the type-dependent blocks, so the same values apply whatever the
        ' voucher type.
        DefaultSearchFocusComboBox.Text = "Item Search"
        PriceListSelectionComboBox.Text = "Enable"
        ItemwisePrintSelectionTextBox.Text = "Disable"

    End Sub

    ''' <summary>
    ''' Uses the same three-stage logic as LastCostChk_CheckedChanged, but on column 44 of
    ''' ItemHeadTblDataGridView with WSearchLastPCostTextBox as the width box. Checking from zero
    ''' likewise fills in 100.
    ''' </summary>
    Private Sub LastPcostChk_CheckedChanged(sender As Object, e As EventArgs) Handles LastPcostChk.CheckedChanged

        If Val(WSearchLastPCostTextBox.Text) = 0 Then
            If LastPcostChk.Checked = True Then
                ' Writing 100 runs WSearchLastPCostTextBox_TextChanged before the next line. The
                ' column is therefore already shown at width 100 when the stages below repeat that
                ' work.
                WSearchLastPCostTextBox.Text = 100
            Else
                WSearchLastPCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchLastPCostTextBox.Text) <> 0 Then
            If LastPcostChk.Checked = True Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44), WSearchLastPCostTextBox.Text)
            Else
                ' Unchecking with a non-zero box discards the width, so the next stage finds zero
                ' and hides column 44.
                WSearchLastPCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchLastPCostTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44), WSearchLastPCostTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Pairs with LastPcostChk_CheckedChanged in the same way as the last cost pair above. Because
    ''' the checkbox is set last, checking it from here never replaces a typed width with 100.
    ''' </summary>
    Private Sub WSearchLastPCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchLastPCostTextBox.TextChanged

        If Val(WSearchLastPCostTextBox.Text) = 0 Then
            LastPcostChk.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(44), WSearchLastPCostTextBox.Text)
            LastPcostChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Applies the same three-stage logic to column 45 of ItemHeadTblDataGridView and
    ''' WSearchAvgCostTextBox, with 100 written when checked from zero.
    ''' </summary>
    Private Sub AvgPcostChk_CheckedChanged(sender As Object, e As EventArgs) Handles AvgPcostChk.CheckedChanged

        If Val(WSearchAvgCostTextBox.Text) = 0 Then
            If AvgPcostChk.Checked = True Then
                WSearchAvgCostTextBox.Text = 100
            Else
                WSearchAvgCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchAvgCostTextBox.Text) <> 0 Then
            If AvgPcostChk.Checked = True Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45), WSearchAvgCostTextBox.Text)
            Else
                ' Unchecking always leaves 0 in the box, so the last stage hides column 45 and the
                ' earlier width is lost.
                WSearchAvgCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchAvgCostTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45), WSearchAvgCostTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' A zero or non-numeric box hides column 45 and clears AvgPcostChk. A non-zero box shows the
    ''' column, applies the width and then checks the box, so the nested handler only reapplies the
    ''' width.
    ''' </summary>
    Private Sub WSearchAvgCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchAvgCostTextBox.TextChanged

        If Val(WSearchAvgCostTextBox.Text) = 0 Then
            AvgPcostChk.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(45), WSearchAvgCostTextBox.Text)
            AvgPcostChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Applies the same three-stage logic to column 46 of ItemHeadTblDataGridView and
    ''' WSearchLandedCostTextBox, with 100 written when checked from zero.
    ''' </summary>
    Private Sub LandedCostChk_CheckedChanged(sender As Object, e As EventArgs) Handles LandedCostChk.CheckedChanged

        If Val(WSearchLandedCostTextBox.Text) = 0 Then
            If LandedCostChk.Checked = True Then
                WSearchLandedCostTextBox.Text = 100
            Else
                WSearchLandedCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchLandedCostTextBox.Text) <> 0 Then
            If LandedCostChk.Checked = True Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46), WSearchLandedCostTextBox.Text)
            Else
                ' Unchecking always leaves 0 in the box, so the last stage hides column 46 and the
                ' earlier width is lost.
                WSearchLandedCostTextBox.Text = 0
            End If
        End If

        If Val(WSearchLandedCostTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46), WSearchLandedCostTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' A zero or non-numeric box hides column 46 and clears LandedCostChk. A non-zero box shows the
    ''' column, applies the width and then checks the box, so the nested handler only reapplies the
    ''' width.
    ''' </summary>
    Private Sub WSearchLandedCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchLandedCostTextBox.TextChanged

        If Val(WSearchLandedCostTextBox.Text) = 0 Then
            LandedCostChk.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns.Item(46), WSearchLandedCostTextBox.Text)
            LandedCostChk.Checked = True
        End If

    End Sub

End Class
End Namespace
