' Resets the settings of one voucher, named in Voucher22, for every branch row to fixed defaults
' and saves them. VoucherBTN_Click walks BranchHeadTblBindingSource one branch at a time. For each
' branch it filters VoucherSettingTBLBindingSource down to that branch's row for the voucher,
' writes defaults into the bound text boxes according to VCorJO and VCtype22, moves the boxes into
' the row and updates the database. After the last branch it reloads MenueFrm's VoucherSettingTBL
' table and closes the form. The Activated handler uses ActionTypeTXT to choose whether BranchBTN
' or VoucherBTN is shown, and enables both.
Partial Public Class VoucherDefault
    Inherits System.Windows.Forms.Form

    Private Sub VoucherBTN_Click(sender As Object, e As EventArgs) Handles VoucherBTN.Click

        ' Disabled so a second click cannot start another pass while this one runs; the Activated
        ' handler enables it again.
        VoucherBTN.Enabled = False

        ' The +1 here and the -1 in the loop bound cancel out, so the body runs once per grid row:
        ' with 3 rows this gives 4, and the loop runs 1 To 3. With no rows the body never runs,
        ' but the reload and Close below still happen.
        Dim LastRowInGrid11 As Integer = BranchHeadTblDataGridView.RowCount + 1
        ' Starting at the first branch keeps the grid's current row in step with the loop, because
        ' each pass ends with MoveNext.
        BranchHeadTblBindingSource.MoveFirst()
        For lastloop As Integer = 1 To Val(LastRowInGrid11) - 1


            ' The filter is set before any box is written, because changing the filter refreshes
            ' the bound boxes from the new current row and would overwrite values assigned
            ' earlier. Single quotes are doubled so that names containing them still match: O'Neil
            ' becomes 'O''Neil'. If several rows match, the first one is current; if none match,
            ' there is no current row to edit.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & Voucher22.Text.Replace("'", "''") & "'and VoucherBranch ='" & Convert.ToString(BranchHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"

            ' Only the values "Vouchers" and "Journals" are handled; any other VCorJO text saves
            ' nothing for this branch, though the loop still moves on.
            If VCorJO.Text = "Vouchers" Then

                ' These numeric values are fixed and do not depend on the voucher type or the
                ' branch; most fields get "0", and a nonzero value goes to only a few of them.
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

                ' These policy boxes get the same text for every voucher type. Only
                ' NegativeStockProcess is set to "Reject" and ItemwisePrintSelection to "Disable".
                BillDiscountTextBox.Text = "Allow"
                ItemDiscountPerTextBox.Text = "Allow"
                ItemDiscountAmtTextBox.Text = "Allow"
                ZeroValueVoucherProcessTextBox.Text = "Allow"
                ChaingeVCDateAndTimeTextBox.Text = "Allow"
                CostingTextBox.Text = "Auto Update As New Cost"
                EditRateTextBox.Text = "Allow"
                NegativeStockProcessTextBox.Text = "Reject"
                MinMaxPriceVouchersTextBox.Text = "Allow"
                PriceListSelectionTextBox.Text = "Enable"
                HoldTransactionTextBox.Text = "Enable"
                ItemwisePrintSelectionTextBox.Text = "Disable"


                ' Each type has its own independent If. Each compares against a different literal,
                ' so at most one block matches. A type missing from this list leaves the heading
                ' boxes holding the values loaded from the row. For example, "Purchase" gives the
                ' heading PURCHASE, "From : " and "Purchase No : ".
                If VCtype22.Text = "Sales" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "INVOICE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Invoice No : "

                End If
                If VCtype22.Text = "Purchase" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PURCHASE"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Purchase No : "

                End If
                If VCtype22.Text = "Sales Return" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "SALES RETURN"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Sales Return No : "

                End If
                If VCtype22.Text = "Purchase Return" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PURCHASE RETURN"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Purchase Return No : "

                End If
                If VCtype22.Text = "Quotation" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "QUOTATION"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Quotaion No : "

                End If
                If VCtype22.Text = "Proforma Invoice" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PROFORMA INVOICE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Document No : "

                End If
                If VCtype22.Text = "Delivery Note" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "DELIVERY NOTE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Delivery Note No : "

                End If
                If VCtype22.Text = "Receipt Note" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "RECEIPT NOTE"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Receipt Note No : "

                End If
                ' From here on, each type sets VCToHead to an empty string, so its printout has no
                ' party label.
                If VCtype22.Text = "Job Card" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "JOB CARD"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Job Card No : "

                End If
                If VCtype22.Text = "Sales Order" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "SALES ORDER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Sales Order No : "

                End If
                If VCtype22.Text = "Purchase Order" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PURCHASE ORDER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Purchase Order No : "

                End If
                If VCtype22.Text = "Opening Stock" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "OPENING STOCK"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Opening Stock No : "

                End If
                If VCtype22.Text = "Stock Adjustment IN" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK ADJUSTMENT IN"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock IN No : "

                End If
                If VCtype22.Text = "Stock Adjustment OUT" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK ADJUSTMENT OUT"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock OUT No : "

                End If
                If VCtype22.Text = "Stock Transfer" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK TRANSFER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock Transfer No : "

                End If
                If VCtype22.Text = "Production" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PRODUCTION"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Production No : "

                End If
                If VCtype22.Text = "Physical Stock" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "Physical Stock"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Physical Stock No : "

                End If
                If VCtype22.Text = "Project" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PROJECT"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Project No : "

                End If
                If VCtype22.Text = "Location Transfer" Then

                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "LOCATION TRANSFER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Location Transfer No : "

                End If

                ' Only these seven types get the retail price list and the sales tax category.
                ' Every other type falls to the Else, including types not named anywhere above.
                ' For example, "Purchase Order" gets "Cost Price" and "Standard Rated Domestic
                ' Purchases".
                If VCtype22.Text = "Sales" Or VCtype22.Text = "Job Card" Or VCtype22.Text = "Sales Return" Or VCtype22.Text = "Delivery Note" _
                Or VCtype22.Text = "Sales Order" Or VCtype22.Text = "Quotation" Or VCtype22.Text = "Proforma Invoice" Then

                    DefPriceListTextBox.Text = "Retail Price"
                    DefTAXCatShortNoTextBox.Text = "Standard Rated Sales"
                Else
                    DefPriceListTextBox.Text = "Cost Price"
                    DefTAXCatShortNoTextBox.Text = "Standard Rated Domestic Purchases"
                End If
                ' These five defaults are the same for every voucher type.
                DefEmployeeTextBox.Text = "Employee"
                TaxCalcModeTextBox.Text = "Rate Excluded Tax"
                DefaultStkLocationTextBox.Text = "<Default>"
                DefaultItemSearchModeTextBox.Text = "Item Name Search"
                DefaultSearchFocusTextBox.Text = "Item Search"

                ' "Cash" goes to Sales, Purchase and their returns, and "None" to the other listed
                ' types. A type not listed keeps the mode of payment loaded from the row.
                If VCtype22.Text = "Sales" Then

                    DefMOPTextBox.Text = "Cash"

                End If
                If VCtype22.Text = "Purchase" Then

                    DefMOPTextBox.Text = "Cash"
                End If
                If VCtype22.Text = "Sales Return" Then

                    DefMOPTextBox.Text = "Cash"
                End If
                If VCtype22.Text = "Purchase Return" Then

                    DefMOPTextBox.Text = "Cash"
                End If
                If VCtype22.Text = "Quotation" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Proforma Invoice" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Delivery Note" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Receipt Note" Then

                    DefMOPTextBox.Text = "None"

                End If

                If VCtype22.Text = "Job Card" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Sales Order" Then

                    DefMOPTextBox.Text = "None"

                End If
                If VCtype22.Text = "Purchase Order" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Opening Stock" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Stock Adjustment IN" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Stock Adjustment OUT" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Stock Transfer" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Production" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Physical Stock" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Project" Then

                    DefMOPTextBox.Text = "None"
                End If
                If VCtype22.Text = "Location Transfer" Then

                    DefMOPTextBox.Text = "None"
                End If


                ' The search-column values are fixed and do not depend on the voucher type.
                WSearchItemNameTextBox.Text = "250"

                WSearchDefLangTextBox.Text = "0"

                WSearchItemCodeTextBox.Text = "150"
                WSearchBarcodeTextBox.Text = "100"
                WSearchCostTextBox.Text = "100"
                WSearchRetailTextBox.Text = "100"
                WSearchWholeSaleTextBox.Text = "100"
                WSearchMRPTextBox.Text = "100"


                ' Validate commits any edit still pending in the focused control before the boxes
                ' are read into the row. The Journals branch repeats the same order of Validate,
                ' BeginEdit, WriteBoundBoxes and EndEdit, so changing one without the other makes
                ' the two branches save differently.
                Me.Validate()
                ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
                ' is put in edit first, or Mono refreshes every box from it on the first value written.
                TryCast(VoucherSettingTBLBindingSource.Current, DataRowView)?.BeginEdit()
                WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
                Me.VoucherSettingTBLBindingSource.EndEdit()

                ' Update runs once per branch, so each branch's row is written to the database
                ' before the filter moves to the next branch.
                Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)

            End If

            ' For journals only the print and heading boxes are touched; the width and default
            ' boxes keep the values loaded from the row.
            If VCorJO.Text = "Journals" Then

                PrintModeTextBox.Text = "Show Print Preview"
                RestrictRePrintTextBox.Text = "Allow"

                ' For each of these eight journal types the heading is simply the type's own text.
                ' Any other type keeps the heading that was stored before.
                If VCtype22.Text = "Receipt" Then

                    VoucherHeadTextBox.Text = "Receipt"
                End If
                If VCtype22.Text = "Payment" Then

                    VoucherHeadTextBox.Text = "Payment"
                End If
                If VCtype22.Text = "Contra" Then

                    VoucherHeadTextBox.Text = "Contra"
                End If
                If VCtype22.Text = "Journal" Then

                    VoucherHeadTextBox.Text = "Journal"
                End If
                If VCtype22.Text = "Opening" Then

                    VoucherHeadTextBox.Text = "Opening"
                End If
                If VCtype22.Text = "JournalAdv" Then

                    VoucherHeadTextBox.Text = "JournalAdv"
                End If
                If VCtype22.Text = "Receipt (Customers)" Then

                    VoucherHeadTextBox.Text = "Receipt (Customers)"
                End If
                If VCtype22.Text = "Payment (Suppliers)" Then

                    VoucherHeadTextBox.Text = "Payment (Suppliers)"
                End If

                ' Every journal type gets the same party and number labels, whatever its heading.
                VCToHeadTextBox.Text = "To :"
                VCNoHeadTextBox.Text = "Voucher No. "

                Me.Validate()
                ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
                ' is put in edit first, or Mono refreshes every box from it on the first value written.
                TryCast(VoucherSettingTBLBindingSource.Current, DataRowView)?.BeginEdit()
                WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
                Me.VoucherSettingTBLBindingSource.EndEdit()

                Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)

            End If

            ' Moves to the next branch; the grid's current row follows the binding source, so the
            ' next filter reads the next branch key.
            BranchHeadTblBindingSource.MoveNext()
        Next
        ' Returns the branch list to its first row, so the grid does not stay parked past the last
        ' branch.
        BranchHeadTblBindingSource.MoveFirst()
        ' The connection string is set from Form1 before the Fill, so MenueFrm reads from the same
        ' database that the updates were written to.
        MenueFrm.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Refilling MenueFrm's table makes its copy show the defaults just saved, rather than what
        ' it held before.
        MenueFrm.VoucherSettingTBLTableAdapter.Fill(MenueFrm.DordaFenDBDataSet.VoucherSettingTBL)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every activation. It enables both buttons again, undoing the disable done at the
    ''' start of the click handler.
    ''' </summary>
    Private Sub VoucherDefault_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        BranchBTN.Enabled = True

        VoucherBTN.Enabled = True

        ' ActionTypeTXT picks which button shows. "Branch" shows BranchBTN and "Voucher" shows
        ' VoucherBTN; any other value leaves both buttons as visible as they already were.
        If ActionTypeTXT.Text = "Branch" Then
            BranchBTN.Visible = True
            VoucherBTN.Visible = False
        End If
        If ActionTypeTXT.Text = "Voucher" Then
            BranchBTN.Visible = False
            VoucherBTN.Visible = True
        End If
    End Sub

End Class
