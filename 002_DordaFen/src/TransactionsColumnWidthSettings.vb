' Loads the voucher-settings row for the voucher and branch open on MainTransaction2, shows each
' stored width value in a text box, and ticks a matching checkbox for every nonzero width. It
' writes edited values back to the database on save. Loading connects the table adapter with the
' connection string held on Form1, fills the dataset and narrows the binding source with a filter,
' and only then derives the checkbox states, so the boxes reflect the filtered row. Saving pushes
' the box values into the current row, ends the edit and sends all dataset changes through
' TableAdapterManager. Two radio buttons swap between Panel1 and Panel2 and show or hide the item
' grid on MainTransaction2 to match.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    Private Sub DefaultColumnWitdth_Click(sender As Object, e As EventArgs) Handles DefaultColumnWitdth.Click
    End Sub

    ''' <summary>
    ''' The steps run in a fixed order: the current row is put in edit, the boxes are copied into
    ''' it, and EndEdit commits the row into the DataTable. Only after that does UpdateAll find a
    ''' changed row to write; running UpdateAll before EndEdit would leave the row's pending values
    ''' unsent.
    ''' </summary>
    Private Sub ColumnWidthSave_Click(sender As Object, e As EventArgs) Handles ColumnWidthSave.Click
        ' Validate runs validation on the form's controls, so a value still being typed in the
        ' focused box is committed before the row is written.
        Validate()
        ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
        ' is put in edit first, or Mono refreshes every box from it on the first value written.
        TryCast(VoucherSettingTBLBindingSource.Current, DataRowView)?.BeginEdit()
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        ' UpdateAll sends the inserts, updates and deletes of every table in DordaFenDBDataSet
        ' that has an adapter on the manager, not only VoucherSettingTBL.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Reached only when UpdateAll returns; a database error raised there leaves the method
        ' before this message.
        MsgBox("Saved")
    End Sub

    ''' <summary>
    ''' Gives Panel2 the whole form and hides Panel1 together with the item grid on the
    ''' MainTransaction2 form.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Panel2.Visible = True
        Panel1.Visible = False
        MainTransaction2.ItemHeadTblDataGridView.Visible = False
        Panel2.Dock = DockStyle.Fill


    End Sub

    ''' <summary>
    ''' Reverse layout: Panel1 fills the form and the MainTransaction2 item grid is shown again with
    ''' column 0 hidden, which is reapplied on each switch to this view.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Panel2.Visible = False
        Panel1.Visible = True
        MainTransaction2.ItemHeadTblDataGridView.Visible = True
        MainTransaction2.ItemHeadTblDataGridView.Columns(0).Visible = False
        Panel1.Dock = DockStyle.Fill


    End Sub

    Private Sub VoucherSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the short date pattern dd/MM/yyyy into the current Windows user's regional
        ' settings in the registry, so the value stays in that user's profile after this form
        ' closes.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string is replaced with the one in Form1's DTConText box before Fill, so
        ' the settings come from the database that form points at.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fill loads every row of VoucherSettingTBL; narrowing to one voucher happens afterwards
        ' on the binding source, not in the query.
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' When MainTransaction2 is not visible no filter is set, and the boxes show whichever row
        ' the binding source places first.
        If MainTransaction2.Visible Then
            ' Each value goes inside single quotes with any embedded quote doubled, as a DataView
            ' filter expects: a title Cash's Sale becomes 'Cash''s Sale'. The match pairs the
            ' voucher title on MainTransaction2 with the branch label on MdiMainFrm.
            Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = " & "'" & MainTransaction2.TittleHead.Text.Replace("'", "''") & "'" & "and VoucherBranch =" & "'" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        End If


        ' Each block from here sets one checkbox from one width box. Val reads the leading number
        ' of the text: "120" and "12abc" give nonzero values and tick the box, while "", "abc" and
        ' "0" give 0 and clear it. Any nonzero value, negative included, counts as ticked.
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

        ' WWithTaxPerQtyTextBox drives NetRateChk; here and below the box and checkbox names often
        ' differ, so the pairing is fixed by these blocks rather than by name.
        If Val(WWithTaxPerQtyTextBox.Text) = 0 Then
            NetRateChk.Checked = False
        Else
            NetRateChk.Checked = True
        End If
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

        ' The grand total box sets totexclchk, while WNetAmtTextBox further down sets
        ' totalinclchk.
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
            ' This checkbox is named mrpper, without the chk suffix the neighbouring ones carry,
            ' and it pairs with the MRP percent box.
            mrpper.Checked = False
        Else
            mrpper.Checked = True
        End If

        If Val(WUpdMRPAmtTextBox.Text) = 0 Then
            mrpchk.Checked = False
        Else
            mrpchk.Checked = True
        End If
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

        ' WLineDescriptionTextBox sets LineDiscChk.
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            LineDiscChk.Checked = False
        Else
            LineDiscChk.Checked = True
        End If

        If Val(WStockLocationTextBox.Text) = 0 Then
            StockLocChk.Checked = False
        Else
            StockLocChk.Checked = True
        End If

        If Val(WPictureTextBox.Text) = 0 Then
            PictureChk.Checked = False
        Else
            PictureChk.Checked = True
        End If

        If Val(WLandingCostTextBox.Text) = 0 Then
            LandingCostChk.Checked = False
        Else
            LandingCostChk.Checked = True
        End If
        If Val(WAverageCostTextBox.Text) = 0 Then
            AvgCostChk.Checked = False
        Else
            AvgCostChk.Checked = True
        End If
        If Val(WLastCostTextBox.Text) = 0 Then
            LastCostChk.Checked = False
        Else
            LastCostChk.Checked = True
        End If

        ' The remaining blocks read the WSearch boxes, each setting one of the lower-case chk
        ' checkboxes by the same zero-or-not rule.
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
        If Val(WSearchMRPTextBox.Text) = 0 Then
            chkmrp.Checked = False
        Else
            chkmrp.Checked = True
        End If

        ' Set after loading, so the form stays above other windows, including MainTransaction2,
        ' whose grid the radio buttons change.
        TopMost = True

    End Sub
End Class
End Namespace
