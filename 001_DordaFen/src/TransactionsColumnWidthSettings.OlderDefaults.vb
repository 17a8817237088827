Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts back the defaults for whichever voucher type VoucherTypeTextBox holds. It only fills
    ''' controls on this form; this handler writes nothing anywhere else, and it never changes the
    ''' voucher type text it reads.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Line-grid widths, the same for every voucher type. The non-zero widths add up to 560
        ' (40+140+90+40+40+60+60+45+45), and every other line column is set to "0".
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
        ' The five total fields share one width of 80.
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


        ' Search-list widths, also independent of voucher type: 250 + 150 + 100 × 5 = 900 across
        ' the non-zero columns, with the default-language column at "0".
        WSearchItemNameTextBox.Text = "250"
        WSearchDefLangTextBox.Text = "0"
        WSearchItemCodeTextBox.Text = "150"
        WSearchBarcodeTextBox.Text = "100"
        WSearchCostTextBox.Text = "100"
        WSearchRetailTextBox.Text = "100"
        WSearchWholeSaleTextBox.Text = "100"
        WSearchMRPTextBox.Text = "100"

        ' These rules are the same for every voucher type. Negative stock is the only one set to
        ' Reject, and costing defaults to "Auto Update As New Cost".
        BillDiscountComboBox.Text = "Allow"
        ItemDiscountPerComboBox.Text = "Allow"
        ItemDiscountAmtComboBox.Text = "Allow"
        ZeroValueVoucherProcessComboBox.Text = "Allow"
        ChaingeVCDateAndTimeComboBox.Text = "Allow"
        CostingComboBox.Text = "Auto Update As New Cost"
        EditRateComboBox.Text = "Allow"
        NegativeStockProcessComboBox.Text = "Reject"
        MinMaxPriceVouchersComboBox.Text = "Allow"

        ' Each block below runs only when the voucher type text matches its label exactly. A type
        ' with no matching block, including an empty box, keeps its current print mode and
        ' headings. A new voucher type therefore needs its own block here and again in the
        ' payment-mode list further down.
        If VoucherTypeTextBox.Text = "Sales" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "INVOICE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Invoice No : "
        End If
        If VoucherTypeTextBox.Text = "Purchase" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE"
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
        ' Proforma Invoice uses the generic "Document No : " heading rather than one named after
        ' the voucher.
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
            ' Job Card and the types after it have no party label. The "To"/"From" heading is set
            ' to an empty string rather than left alone, so a label from an earlier type does not
            ' carry over.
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
        ' This list decides the sales-side defaults. Every other type falls to the Else branch and
        ' gets Cost Price with the purchase tax category, including Purchase Order, Receipt Note,
        ' the stock types and any unknown or empty type. Keep this list in step with the voucher
        ' types above when one is added.
        If VoucherTypeTextBox.Text = "Sales" Or VoucherTypeTextBox.Text = "Job Card" Or VoucherTypeTextBox.Text = "Sales Return" Or VoucherTypeTextBox.Text = "Delivery Note" Or VoucherTypeTextBox.Text = "Sales Order" Or VoucherTypeTextBox.Text = "Quotation" Or VoucherTypeTextBox.Text = "Proforma Invoice" Then
            DefPriceListComboBox.Text = "Retail Price"
            DefTAXCatShortNoComboBox.Text = "Standard Rated Sales"
        Else
            DefPriceListComboBox.Text = "Cost Price"
            DefTAXCatShortNoComboBox.Text = "Standard Rated Domestic Purchases"
        End If
        ' These four values do not depend on the voucher type. They are set even when the type
        ' matches none of the blocks above.
        DefEmployeeComboBox.Text = "Employee"
        TaxCalcModeComboBox.Text = "Rate Excluded Tax"
        DefaultStkLocationComboBox.Text = "<Default>"
        DefaultItemSearchModeComboBox.Text = "Item Name Search"

        ' Only Sales, Purchase and the two return types default to Cash, and every other listed
        ' type gets None. A type not listed here keeps whatever payment mode the combo already
        ' shows. The price list and tax category above always receive a value.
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

        ' These three are also set for every voucher type, whatever the type text holds.
        DefaultSearchFocusComboBox.Text = "Item Search"
        PriceListSelectionComboBox.Text = "Enable"
        ItemwisePrintSelectionTextBox.Text = "Disable"


    End Sub

End Class
