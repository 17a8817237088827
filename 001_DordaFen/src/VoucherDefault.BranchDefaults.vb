' Resets every voucher-setting row of one branch to fixed defaults, then restarts the program
' elevated. The click handler filters the settings binding source to the branch typed in branchtxt
' and walks the filtered rows by moving the binding source while reading the grid's current row.
' The voucher type in each row's second cell picks the defaults: a full set for nineteen stock and
' trading types, a smaller set for eight accounting types. Values are written into the form's text
' boxes, pushed into the current row and saved through the table adapter once per matching row, so
' the filter, the row position and the boxes must stay in step. After the walk it starts
' DordaFen.exe from the application folder with the runas verb and ends the running process.
Partial Public Class VoucherDefault
    Inherits System.Windows.Forms.Form

    Private Sub BranchBTN_Click(sender As Object, e As EventArgs) Handles BranchBTN.Click
        ' The button stays disabled for the rest of this run, because nothing below turns it back
        ' on and the handler ends the process. A second click therefore cannot start another pass
        ' over the same rows.
        BranchBTN.Enabled = False
        ' Limits the binding source, and with it the rows walked below, to one branch. Each single
        ' quote in the typed name is doubled so it stays inside the quoted literal: North's
        ' becomes VoucherBranch = 'North''s'.
        VoucherSettingTBLBindingSource.Filter = "VoucherBranch = " & "'" & branchtxt.Text.Replace("'", "''") & "'"
        Dim i, Grid As Integer
        ' Grid is one more than the filtered row count, and the loop bound subtracts the one back,
        ' so the loop makes exactly RowCount passes. With 19 rows Grid is 20 and i runs 1 to 19;
        ' with no rows the body never runs.
        Grid = VoucherSettingTBLDataGridView.RowCount + 1
        ' Starts at the first filtered row, and each pass ends with MoveNext. The grid's
        ' CurrentRow is read as the row being edited, so the walk relies on the grid following the
        ' binding source's position.
        VoucherSettingTBLBindingSource.MoveFirst()
        For i = 1 To Val(Grid) - 1
            ' Cells(1) holds the voucher type that chooses the defaults. Only a row whose text
            ' equals one of these nineteen types enters this block. The accounting list further
            ' down shares no type with this one, so at most one block runs per row, and a row in
            ' neither list is passed over unchanged.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                ' Every type in the list gets these same numeric texts. They reach the row only
                ' through the save sequence at the end of this block.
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

                ' A second group of W-prefixed boxes, all set to "0" for every type in the list.
                WItemDescriptionTextBox.Text = "0"
                WImportingReferenceTextBox.Text = "0"
                WPartyItemReferenceTextBox.Text = "0"
                WWarrantyTextBox.Text = "0"
                WCountryOfOriginTextBox.Text = "0"
                WCustomize1TextBox.Text = "0"
                WCustomize2TextBox.Text = "0"
                WCustomize3TextBox.Text = "0"

                ' These options are the same for all nineteen types. Negative stock is the one
                ' option set to Reject, and itemwise print selection is the one set to Disable.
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

                ' Each following block matches exactly one type and sets print mode, heading,
                ' party label and number label; every type in the list has a block, so all
                ' nineteen get Show Print Preview. The party label is "To : " for Sales, Purchase
                ' Return, Quotation, Proforma Invoice and Delivery Note. It is "From : " for
                ' Purchase, Sales Return and Receipt Note, and empty for the rest.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
                    PrintModeTextBox.Text = "Show Print Preview"
                    VoucherHeadTextBox.Text = "INVOICE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Invoice No : "
                End If

                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
                    PrintModeTextBox.Text = "Show Print Preview"
                    VoucherHeadTextBox.Text = "PURCHASE"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Purchase No : "
                End If

                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                    PrintModeTextBox.Text = "Show Print Preview"
                    VoucherHeadTextBox.Text = "SALES RETURN"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Sales Return No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    PrintModeTextBox.Text = "Show Print Preview"
                    VoucherHeadTextBox.Text = "PURCHASE RETURN"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Purchase Return No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "QUOTATION"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Quotaion No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PROFORMA INVOICE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Document No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "DELIVERY NOTE"
                    VCToHeadTextBox.Text = "To : "
                    VCNoHeadTextBox.Text = "Delivery Note No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "RECEIPT NOTE"
                    VCToHeadTextBox.Text = "From : "
                    VCNoHeadTextBox.Text = "Receipt Note No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "JOB CARD"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Job Card No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "SALES ORDER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Sales Order No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PURCHASE ORDER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Purchase Order No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "OPENING STOCK"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Opening Stock No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK ADJUSTMENT IN"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock IN No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK ADJUSTMENT OUT"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock OUT No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "STOCK TRANSFER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Stock Transfer No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PRODUCTION"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Production No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "Physical Stock"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Physical Stock No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "PROJECT"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Project No : "
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                    PrintModeTextBox.Text = "Show Print Preview"

                    VoucherHeadTextBox.Text = "LOCATION TRANSFER"
                    VCToHeadTextBox.Text = ""
                    VCNoHeadTextBox.Text = "Location Transfer No : "
                End If

                ' Seven types get the retail price list and the sales tax category: Sales, Job
                ' Card, Sales Return, Delivery Note, Sales Order, Quotation and Proforma Invoice.
                ' The Else branch catches the other twelve types of the outer list, so Purchase
                ' Order or Opening Stock, for example, get Cost Price and the domestic purchases
                ' category.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then

                    DefPriceListTextBox.Text = "Retail Price"
                    DefTAXCatShortNoTextBox.Text = "Standard Rated Sales"
                Else

                    DefPriceListTextBox.Text = "Cost Price"
                    DefTAXCatShortNoTextBox.Text = "Standard Rated Domestic Purchases"
                End If
                ' These five defaults are the same for all nineteen types, whichever price-list
                ' branch ran above.
                DefEmployeeTextBox.Text = "Employee"
                TaxCalcModeTextBox.Text = "Rate Excluded Tax"
                DefaultStkLocationTextBox.Text = "<Default>"
                DefaultItemSearchModeTextBox.Text = "Item Name Search"
                DefaultSearchFocusTextBox.Text = "Item Search"

                '=====================================SALESMODE
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then
                    ' Payment mode is Cash for four types (Sales, Purchase, Sales Return and
                    ' Purchase Return) and None for the other fifteen. Every type in the outer
                    ' list has a block here, so each matching row gets an explicit payment mode.
                    DefMOPTextBox.Text = "Cash"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then
                    DefMOPTextBox.Text = "Cash"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then
                    DefMOPTextBox.Text = "Cash"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    DefMOPTextBox.Text = "Cash"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project" Then
                    DefMOPTextBox.Text = "None"
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                    DefMOPTextBox.Text = "None"
                End If

                ' The search W boxes get the same values for every type in the list.
                WSearchItemNameTextBox.Text = "250"
                WSearchDefLangTextBox.Text = "0"
                WSearchItemCodeTextBox.Text = "150"
                WSearchBarcodeTextBox.Text = "100"
                WSearchCostTextBox.Text = "100"
                WSearchRetailTextBox.Text = "100"
                WSearchWholeSaleTextBox.Text = "100"
                WSearchMRPTextBox.Text = "100"

                ' The save sequence runs while the binding source still points at the row the
                ' boxes were filled for. Its order is Validate, begin edit, write the boxes, end
                ' edit, then update, and MoveNext comes only after the update.
                Me.Validate()
                ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
                ' is put in edit first, or Mono refreshes every box from it on the first value written.
                TryCast(VoucherSettingTBLBindingSource.Current, DataRowView)?.BeginEdit()
                WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
                Me.VoucherSettingTBLBindingSource.EndEdit()
                ' Update sends the data set's pending changes for the settings table to the
                ' database. Each matching row is therefore saved by its own call inside the loop
                ' rather than in one batch after it.
                Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)

            End If

            ' Eight accounting types. These rows get only print mode, the reprint option, the
            ' heading and the two labels. The W boxes, price list, payment mode and other options
            ' are not assigned here, so they are saved as the boxes hold them when the save runs.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Contra" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Journal" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "JournalAdv" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt (Customers)" Or
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment (Suppliers)" Then
                PrintModeTextBox.Text = "Show Print Preview"
                RestrictRePrintTextBox.Text = "Allow"
                ' For these types the heading copies the type text unchanged; Receipt (Customers),
                ' for example, gives the heading Receipt (Customers).
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt" Then
                    VoucherHeadTextBox.Text = "Receipt"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment" Then
                    VoucherHeadTextBox.Text = "Payment"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Contra" Then
                    VoucherHeadTextBox.Text = "Contra"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Journal" Then
                    VoucherHeadTextBox.Text = "Journal"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening" Then
                    VoucherHeadTextBox.Text = "Opening"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "JournalAdv" Then
                    VoucherHeadTextBox.Text = "JournalAdv"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt (Customers)" Then
                    VoucherHeadTextBox.Text = "Receipt (Customers)"

                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment (Suppliers)" Then
                    VoucherHeadTextBox.Text = "Payment (Suppliers)"

                End If
                ' Both labels are shared by all eight types. This party label is stored as "To :"
                ' with no trailing space, unlike the "To : " written for the stock and trading
                ' types.
                VCToHeadTextBox.Text = "To :"
                VCNoHeadTextBox.Text = "Voucher No. "
                ' The same save sequence as in the stock block, run for the current accounting row
                ' before MoveNext leaves it.
                Me.Validate()
                ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
                ' is put in edit first, or Mono refreshes every box from it on the first value written.
                TryCast(VoucherSettingTBLBindingSource.Current, DataRowView)?.BeginEdit()
                WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
                Me.VoucherSettingTBLBindingSource.EndEdit()
                Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)

            End If

            ' Runs on every pass, matched or not, so a row outside both lists is stepped over
            ' rather than ending the walk.
            VoucherSettingTBLBindingSource.MoveNext()
        Next i
        ' Returns to the first filtered row; the branch filter stays in place.
        VoucherSettingTBLBindingSource.MoveFirst()

        ' The path is built from the running program's own directory, so the relaunch targets
        ' DordaFen.exe beside it.
        Dim CompanyFolder As String = My.Application.Info.DirectoryPath
        Dim file_name As String = IO.Path.Combine(CompanyFolder, "DordaFen.exe")
        Dim psi = New ProcessStartInfo
        Dim uninstall_process = New Process
        With psi
            ' The runas verb takes effect only when UseShellExecute is True. With it set, Windows
            ' shows the elevation prompt before the new process starts.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas" 'This indicates that it is run as admin
            .FileName = file_name
        End With
        ' Process.Start throws if the new process cannot start, for example when the elevation
        ' prompt is declined, and End is then not reached. After a successful start, End stops
        ' this process at once and leaves the elevated copy running alone.
        uninstall_process = Process.Start(psi)

        End
    End Sub
End Class
