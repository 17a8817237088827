' Loads the column-width settings for vouchers from the database and shows them on a form. Each
' width is mirrored into a check box that is ticked when the width is non-zero. Loading first
' points the table adapter at the connection string held on Form1, fills the dataset, and, while
' MainTransaction2 is visible, narrows the binding to that voucher's title and the branch shown on
' MdiMainFrm. The check boxes are set once, from the width text boxes as they read after that
' load. Saving commits the form's pending edit and pushes the dataset's changes back through the
' table adapter manager.
Imports Microsoft.Win32
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate commits the focused control's pending value, and EndEdit then closes the binding
    ''' source's current row edit so the change exists in the dataset. Only after both steps does
    ''' UpdateAll see the row as modified. If UpdateAll throws, the exception leaves the handler
    ''' before the "Saved" message appears.
    ''' </summary>
    Private Sub ColumnWidthSave_Click(sender As Object, e As EventArgs) Handles ColumnWidthSave.Click
        Call Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    ''' <summary>
    ''' Sets up data access, loads and optionally filters the settings rows, then turns each width
    ''' value into a checked or unchecked box. The width text boxes are read only after the fill and
    ''' filter steps, so those steps must come first.
    ''' </summary>
    Private Sub VoucherSettingsFrm_Load(sender As Object, e As EventArgs)
        ' Writes the current user's short-date pattern as day/month/year into the registry. This
        ' is a per-user setting outside the application, so it stays in place after the form
        ' closes.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string must be set before Fill, otherwise Fill would use whatever
        ' connection string the adapter already had.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' When MainTransaction2 is not visible, no filter is set and the binding source keeps
        ' every loaded settings row.
        If MainTransaction2.Visible = True Then
            ' Single quotes in the voucher title and branch name are doubled so they stay inside
            ' the quoted literals of the filter expression. For example, a title of Sale's becomes
            ' 'Sale''s'. A row passes only when both VoucherName and VoucherBranch match exactly.
            Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & Replace(MainTransaction2.TittleHead.Text, "'", "''") & "'and VoucherBranch ='" & Replace(MdiMainFrm.branchlbl.Text, "'", "''") & "'"
        End If

        ' Val returns 0 for empty or non-numeric text and reads the leading number otherwise. So
        ' "" and "abc" leave the box unchecked, while "120" and "12px" (read as 12) check it. A
        ' negative width such as "-5" also checks it, because only an exact zero clears it. The
        ' same rule repeats for each pair below.
        If Val(WSnoTextBox.Text) = 0 Then
            SerialNochk.Checked = False
        Else
            SerialNochk.Checked = True
        End If
        If Val(WDefLangTextBox.Text) = 0 Then
            DefLangChk.Checked = False
        Else
            DefLangChk.Checked = True
        End If
        If Val(WItemCodeTextBox.Text) = 0 Then
            ItemCodeChk.Checked = False
        Else
            ItemCodeChk.Checked = True
        End If
        If Val(WBarCodeTextBox.Text) = 0 Then
            BarcodeChk.Checked = False
        Else
            BarcodeChk.Checked = True
        End If
        If Val(WModeTextBox.Text) = 0 Then
            Modechk.Checked = False
        Else
            Modechk.Checked = True
        End If
        If Val(WUnitTextBox.Text) = 0 Then
            UnitChk.Checked = False
        Else
            UnitChk.Checked = True
        End If
        If Val(WCategoryTextBox.Text) = 0 Then
            CategoryChk.Checked = False
        Else
            CategoryChk.Checked = True
        End If
        If Val(WManufacurerTextBox.Text) = 0 Then
            ManufacurerChk.Checked = False
        Else
            ManufacurerChk.Checked = True
        End If
        If Val(WRackTextBox.Text) = 0 Then
            RackChk.Checked = False
        Else
            RackChk.Checked = True
        End If
        If Val(WBatchCodeTextBox.Text) = 0 Then
            BatchChk.Checked = False
        Else
            BatchChk.Checked = True
        End If
        If Val(WExpDateTextBox.Text) = 0 Then
            ExpiryChk.Checked = False
        Else
            ExpiryChk.Checked = True
        End If
        If Val(WTaxClassTextBox.Text) = 0 Then
            TaxClassChk.Checked = False
        Else
            TaxClassChk.Checked = True
        End If
        If Val(WQtyTextBox.Text) = 0 Then
            QtyChk.Checked = False
        Else
            QtyChk.Checked = True
        End If
        If Val(WRateTextBox.Text) = 0 Then
            RateChk.Checked = False
        Else
            RateChk.Checked = True
        End If
        If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
            DiscountPerChk.Checked = False
        Else
            DiscountPerChk.Checked = True
        End If
        If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
            DiscountAmtChk.Checked = False
        Else
            DiscountAmtChk.Checked = True
        End If
        If Val(WTaxablePerQtyTextBox.Text) = 0 Then
            TaxableChk.Checked = False
        Else
            TaxableChk.Checked = True
        End If
        If Val(WTaxPerQtyTextBox.Text) = 0 Then
            TaxAmtChk.Checked = False
        Else
            TaxAmtChk.Checked = True
        End If
        If Val(WWithTaxPerQtyTextBox.Text) = 0 Then
            NetRateChk.Checked = False
        Else
            NetRateChk.Checked = True
        End If
        ' The percentage and amount widths for SGST, CGST, IGST and CESS follow, each column with
        ' its own check box rather than one shared box per tax.
        If Val(WSGSTPerTextBox.Text) = 0 Then
            SGSTPerchk.Checked = False
        Else
            SGSTPerchk.Checked = True
        End If
        If Val(WSGSTAmtTextBox.Text) = 0 Then
            SGSTAmtchk.Checked = False
        Else
            SGSTAmtchk.Checked = True
        End If
        If Val(WCGSTPerTextBox.Text) = 0 Then
            CGSTPerchk.Checked = False
        Else
            CGSTPerchk.Checked = True
        End If
        If Val(WCGSTAmtTextBox.Text) = 0 Then
            CGSTAmtChk.Checked = False
        Else
            CGSTAmtChk.Checked = True
        End If
        If Val(WIGSTPerTextBox.Text) = 0 Then
            IGSTperchk.Checked = False
        Else
            IGSTperchk.Checked = True
        End If
        If Val(WIGSTAmtTextBox.Text) = 0 Then
            igistamtchk.Checked = False
        Else
            igistamtchk.Checked = True
        End If
        If Val(WCESSPerTextBox.Text) = 0 Then
            cessperchk.Checked = False
        Else
            cessperchk.Checked = True
        End If
        If Val(WCESSAmtTextBox.Text) = 0 Then
            CessAmtchk.Checked = False
        Else
            CessAmtchk.Checked = True
        End If
        ' The totals columns use the same zero-means-unchecked test. Each box is assigned in both
        ' branches, so no earlier state of the check box survives a load.
        If Val(WGrandTotalTextBox.Text) = 0 Then
            totexclchk.Checked = False
        Else
            totexclchk.Checked = True
        End If
        If Val(WDiscTotalTextBox.Text) = 0 Then
            totaldischk.Checked = False
        Else
            totaldischk.Checked = True
        End If
        If Val(WTaxableTotalTextBox.Text) = 0 Then
            totaltaxablechk.Checked = False
        Else
            totaltaxablechk.Checked = True
        End If
        If Val(WTaxTotalTextBox.Text) = 0 Then
            taxchk.Checked = False
        Else
            taxchk.Checked = True
        End If
        If Val(WNetAmtTextBox.Text) = 0 Then
            totalinclchk.Checked = False
        Else
            totalinclchk.Checked = True
        End If
        If Val(WItemDescriptionTextBox.Text) = 0 Then
            itemdeschk.Checked = False
        Else
            itemdeschk.Checked = True
        End If
        If Val(WImportingReferenceTextBox.Text) = 0 Then
            importingrefchk.Checked = False
        Else
            importingrefchk.Checked = True
        End If
        If Val(WPartyItemReferenceTextBox.Text) = 0 Then
            partyitemrefchk.Checked = False
        Else
            partyitemrefchk.Checked = True
        End If
        If Val(WWarrantyTextBox.Text) = 0 Then
            waranntychk.Checked = False
        Else
            waranntychk.Checked = True
        End If
        If Val(WCountryOfOriginTextBox.Text) = 0 Then
            contryoforiginchk.Checked = False
        Else
            contryoforiginchk.Checked = True
        End If
        If Val(WCustomize1TextBox.Text) = 0 Then
            custom1chk.Checked = False
        Else
            custom1chk.Checked = True
        End If
        If Val(WCustomize2TextBox.Text) = 0 Then
            custom2chk.Checked = False
        Else
            custom2chk.Checked = True
        End If
        If Val(WCustomize3TextBox.Text) = 0 Then
            custom3chk.Checked = False
        Else
            custom3chk.Checked = True
        End If
        ' Widths for the retail, wholesale and MRP price-update columns come in percentage and
        ' amount pairs, and a 0 in either leaves only that one box clear.
        If Val(WUpdRetailPricePerTextBox.Text) = 0 Then
            Retailperchk.Checked = False
        Else
            Retailperchk.Checked = True
        End If
        If Val(WUpdRetailPriceAmtTextBox.Text) = 0 Then
            retailamtchk.Checked = False
        Else
            retailamtchk.Checked = True
        End If
        If Val(WUpdWholesalePricePerTextBox.Text) = 0 Then
            whperchk.Checked = False
        Else
            whperchk.Checked = True
        End If
        If Val(WUpdWholesalePriceAmtTextBox.Text) = 0 Then
            wholesaleamtchk.Checked = False
        Else
            wholesaleamtchk.Checked = True
        End If
        If Val(WUpdMRPPerTextBox.Text) = 0 Then
            mrpper.Checked = False
        Else
            mrpper.Checked = True
        End If
        If Val(WUpdMRPAmtTextBox.Text) = 0 Then
            mrpchk.Checked = False
        Else
            mrpchk.Checked = True
        End If

        ' The cost, free quantity, free amount, cost-plus-tax, employee and line-description
        ' widths continue the same mapping.
        If Val(WCostRateTextBox.Text) = 0 Then
            CostPriceChk.Checked = False
        Else
            CostPriceChk.Checked = True
        End If
        If Val(WFreeQtyTextBox.Text) = 0 Then
            freeqtychk.Checked = False
        Else
            freeqtychk.Checked = True
        End If
        If Val(WFreeAmtTextBox.Text) = 0 Then
            freeamtchk.Checked = False
        Else
            freeamtchk.Checked = True
        End If
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            CostPlusTaxChk.Checked = False
        Else
            CostPlusTaxChk.Checked = True
        End If
        If Val(WEmployeeTextBox.Text) = 0 Then
            EmployeeChk.Checked = False
        Else
            EmployeeChk.Checked = True
        End If
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            LineDiscChk.Checked = False
        Else
            LineDiscChk.Checked = True
        End If

        ' These Search-prefixed widths drive a second set of check boxes, independent of the
        ' earlier ones. For example, BarcodeChk can be checked above while chkbarcode stays
        ' unchecked here.
        If Val(WSearchDefLangTextBox.Text) = 0 Then
            chkotherlang.Checked = False
        Else
            chkotherlang.Checked = True
        End If
        If Val(WSearchItemCodeTextBox.Text) = 0 Then
            chkitmcode.Checked = False
        Else
            chkitmcode.Checked = True
        End If
        If Val(WSearchBarcodeTextBox.Text) = 0 Then
            chkbarcode.Checked = False
        Else
            chkbarcode.Checked = True
        End If
        If Val(WSearchCostTextBox.Text) = 0 Then
            chkcost.Checked = False
        Else
            chkcost.Checked = True
        End If
        If Val(WSearchRetailTextBox.Text) = 0 Then
            chkretail.Checked = False
        Else
            chkretail.Checked = True
        End If
        If Val(WSearchWholeSaleTextBox.Text) = 0 Then
            chkwholesale.Checked = False
        Else
            chkwholesale.Checked = True
        End If
        ' This is the last mapping. The check boxes now reflect the row that was current when the
        ' handler ran, and this handler sets them only once per run.
        If Val(WSearchMRPTextBox.Text) = 0 Then
            chkmrp.Checked = False
        Else
            chkmrp.Checked = True
        End If
    End Sub
End Class
