' Saves a new stock item entered on this form: one row in ItemHeadTbl and, when the unit is "Unit
' Conversion", up to four rows in UnitConvertionHead that share the same item code. The click
' handler first rewrites some form fields (the conversion cost rate, the stripped item code, zero
' defaults). It then validates, rejecting with a message form, and looks up the item code and
' barcode for duplicates before inserting. After the inserts it rewrites the other-language name
' as Unicode, advances the auto code and barcode routines when they are enabled, refreshes
' ProductListFrm and MainTransaction2 if they are open, then clears the fields and closes.
' Connection strings are read from text boxes on Form1 and MdiMainFrm, and several connection and
' command objects are fields declared outside this method.
Imports System.Data.SqlClient

Partial Public Class NewItemFrm

    ''' <summary>
    ''' Runs the whole save as one linear pass. Each early Return leaves the form open with the
    ''' user's input, but any field rewritten before that Return keeps its new value: the cost rate,
    ''' the item code or the zero defaults.
    ''' </summary>
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click


        ' For conversion items the base cost rate is the bigger unit's cost divided by how many
        ' base units it holds, e.g. CostBigger "120" and QtyBigger "12" give 10. This runs before
        ' the mode checks below, so the text box changes even when the save is then rejected. Val
        ' turns an empty or non-numeric quantity into 0, and Double division by zero does not
        ' throw.
        If UnitCmb.Text = "Unit Conversion" Then
            CostRateTxt.Text = Val(CostBigger.Text) / Val(QtyBigger.Text)
        End If

        ' Unit conversion is accepted only for item modes other than FINISHED GOODS and GROUP
        ' ITEMS; these two checks reject those combinations before anything is written.
        If ItemModeCmb.Text = "FINISHED GOODS" And UnitCmb.Text = "Unit Conversion" Then
            'FINISHED GOODS and Unit Conversion will not connet at the same time
            MsgForm.MsgLabel.Text = "Error, FINISHED GOODS and Unit Conversion will not connet at the same time"
            ' MsgForm is shown non-modally and raised with TopMost, then the handler returns so
            ' the user can correct the field and press save again; every rejection below follows
            ' this pattern.
            MsgForm.Show()
            MsgForm.TopMost = True
            Return

        End If
        If ItemModeCmb.Text = "GROUP ITEMS" And UnitCmb.Text = "Unit Conversion" Then
            'GROUP ITEMS and Unit Conversion will not connet at the same time
            MsgForm.MsgLabel.Text = "Error, GROUP ITEMS and Unit Conversion will not connet at the same time"
            MsgForm.Show()
            MsgForm.TopMost = True
            Return

        End If


        ' With min/max pricing enabled, both limits must be non-zero. Val reads an empty or
        ' non-numeric box as 0, so for example Min "5" with Max "" is rejected.
        If MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0) Then
            MsgForm.MsgLabel.Text = "Please Enter Minium Rate Or Maximum Rate"
            MsgForm.Show()
            MsgForm.TopMost = True
            Return
        End If

        ' Item-code cleaning runs only when this status box holds exactly "Reject Special
        ' Characters"; this method never edits that box.
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
            Dim myvariable As String
            Dim myvariable1 As String
            Dim flag As Integer
            Dim Length As Integer

            myvariable1 = ItemCodeTxt.Text
            'General code for remove special characters from any string and replace with "space" 
            myvariable = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            Length = Len(myvariable1)
            ' InStr and Mid are 1-based, so the loop walks positions 1 to Length. The Mid
            ' statement overwrites one character in place without changing the string length,
            ' which keeps Length valid for the whole loop. An empty code gives Length 0 and the
            ' body never runs.
            For flag = 1 To Length
                If InStr(myvariable, Mid(myvariable1, flag, 1)) <> 0 Then
                    Mid(myvariable1, flag, 1) = " "
                End If
            Next
            ItemCodeTxt.Text = myvariable1
            ' Blanking and then deleting every space shortens the code, e.g. "AB-12/X 9" becomes
            ' "AB 12 X 9" and then "AB12X9". Since all spaces are gone, the leading/trailing space
            ' check below can never reject the item code in this mode.
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If

        ' The first and last characters of the name, other-language name, code and barcode are
        ' taken so that a value starting or ending with a space can be rejected. Left and Right
        ' return an empty string for an empty box, so empty fields pass this test and are caught
        ' by the required-field check further down.
        Dim NameFirst As String
        Dim NameText1 As String = ItemNameTxt.Text
        NameFirst = Microsoft.VisualBasic.Left(NameText1, 1)
        Dim NameText2 As String = ItemNameTxt.Text
        Dim NameLast As String = Microsoft.VisualBasic.Right(NameText2, 1)

        Dim DefLangText1 As String = ItemNameDefLangTxt.Text
        Dim DefLangFirst As String = Microsoft.VisualBasic.Left(DefLangText1, 1)
        Dim DefLangText2 As String = ItemNameDefLangTxt.Text
        Dim DefLangLast As String = Microsoft.VisualBasic.Right(DefLangText2, 1)

        Dim CodeText1 As String = ItemCodeTxt.Text
        Dim CodeFirst As String = Microsoft.VisualBasic.Left(CodeText1, 1)
        Dim CodeText2 As String = ItemCodeTxt.Text
        Dim CodeLast As String = Microsoft.VisualBasic.Right(CodeText2, 1)

        Dim BarcodeText1 As String = BarCodeTxt.Text
        Dim BarcodeFirst As String = Microsoft.VisualBasic.Left(BarcodeText1, 1)
        Dim BarcodeText2 As String = BarCodeTxt.Text
        Dim BarcodeLast As String = Microsoft.VisualBasic.Right(BarcodeText2, 1)

        ' Only the plain space character is tested; other whitespace at either end passes. A value
        ' such as " Rice" or "Rice " opens the ErrorUnwantedSpaces form and stops the save.
        If NameFirst = " " Or NameLast = " " Or DefLangFirst = " " Or DefLangLast = " " Or CodeFirst = " " Or CodeLast = " " Or BarcodeFirst = " " Or BarcodeLast = " " Then
            'Unwanted spaces in start or end of characters, please check all english and other text boxes
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Return

        End If
        ' Empty numeric boxes are filled with "0", and an empty expiry combo with "Disabled",
        ' before the required-field check, so those boxes can never fail it; only the name, code,
        ' barcode and the other combo fields can.
        If CostRateTxt.Text = "" Then
            CostRateTxt.Text = "0"
        End If
        If SalesRateTxt.Text = "" Then
            SalesRateTxt.Text = "0"
        End If
        If WholeSaleRateTxt.Text = "" Then
            WholeSaleRateTxt.Text = "0"
        End If
        If MRPTxt.Text = "" Then
            MRPTxt.Text = "0"
        End If
        If ReOrderLevelTxt.Text = "" Then
            ReOrderLevelTxt.Text = "0"
        End If
        If DiscountPerTxt.Text = "" Then
            DiscountPerTxt.Text = "0"
        End If
        If ExpiryCmb.Text = "" Then
            ExpiryCmb.Text = "Disabled"
        End If


        ' An empty reminder-days box means no reminder: the days become "0" and the checkbox is
        ' cleared, so the next block writes "Disabled".
        If SrvReminderTxt.Text = "" Then
            SrvReminderTxt.Text = "0"
            SrvRemindercmb.Text = "Disabled"
            ReminderChk.Checked = False
        End If
        ' The reminder combo is always overwritten from the checkbox, so whatever the user picked
        ' in SrvRemindercmb itself is not what gets inserted.
        If ReminderChk.Checked = True Then
            SrvRemindercmb.Text = "Enabled"
        Else
            SrvRemindercmb.Text = "Disabled"
        End If

        If RebatePer.Text = "" Then
            RebatePer.Text = "0"
        End If


        ' Required-field gate. After the defaults above, an empty cost, sale, wholesale, MRP,
        ' re-order, discount or expiry value can no longer trigger it.
        If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" _
            Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" _
            Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" _
            Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
            'Please Fill Compleatly
            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
            MsgForm.Show()
            MsgForm.TopMost = True
            Return
        Else
            ' SaveLastValue_Click runs once the required fields are present but before the
            ' duplicate lookups, so it runs even on saves that are then rejected as a duplicate
            ' code or barcode.
            SaveLastValue_Click(sender, e)
            With con2
                ' The lookups use the connection string shown on Form1, while the inserts further
                ' down use the one on MdiMainFrm; both are read from text boxes at the moment of
                ' the call.
                .ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If
                con2.Open()

                ' CreateCommand returns a new command each time, so the @ItemCode parameter goes
                ' into a fresh parameter collection on every save.
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
                cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd2.ExecuteNonQuery()

                Dim DR As SqlDataReader
                DR = cmd2.ExecuteReader
                Dim ItemCodeS As String
                ' ItemCodeS stays Nothing when no row matches. VB string comparison treats Nothing
                ' as an empty string, and the item code is non-empty here, so the comparison below
                ' is then False and the save goes on.
                If DR.Read Then
                    ItemCodeS = DR.Item(0).ToString
                End If
                ' Closing the connection also ends the open reader; the value has already been
                ' copied into ItemCodeS.
                con2.Close()
                ' A match means an existing item row already has this exact code, so the save
                ' stops before any insert.
                If ItemCodeTxt.Text = ItemCodeS Then
                    'Item Code already exist
                    MsgForm.MsgLabel.Text = "Item Code already exist"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Return

                End If
            End With
            'Barcode check in ItemHeadTbl
            With con3
                .ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()

                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                ' The new barcode must not already be an item barcode here, nor a conversion
                ' barcode in the next lookup, so at the time of this check it is not used by any
                ' item or conversion level.
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                cmd3.ExecuteNonQuery()

                Dim DR As SqlDataReader
                DR = cmd3.ExecuteReader
                Dim ItemBarcodeS As String
                If DR.Read Then
                    ItemBarcodeS = DR.Item(0).ToString
                End If
                con3.Close()
                If BarCodeTxt.Text = ItemBarcodeS Then
                    'Barcode already exist
                    MsgForm.MsgLabel.Text = "Barcode already exist"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Return

                End If
            End With
            'Barcode check in UnitConvertionHead
            With con31
                .ConnectionString = Form1.DTConText.Text
                If con31.State = ConnectionState.Open Then
                    con31.Close()
                End If
                con31.Open()

                cmd31 = con31.CreateCommand
                cmd31.CommandType = CommandType.Text
                ' The second barcode lookup searches the conversion rows of all items. When no row
                ' is found, the same Nothing-versus-empty reasoning as in the item-code lookup
                ' applies.
                cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
                cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                cmd31.ExecuteNonQuery()

                Dim DR As SqlDataReader
                DR = cmd31.ExecuteReader
                Dim ConvBarcodeS As String
                If DR.Read Then
                    ConvBarcodeS = DR.Item(0).ToString
                End If
                con31.Close()
                If BarCodeTxt.Text = ConvBarcodeS Then
                    'Barcode already exist
                    MsgForm.MsgLabel.Text = "Barcode Already Exist in Unit Conversions."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Return

                End If
            End With
            ' The wait cursor and the disabled save buttons cover the database writes that follow
            ' and are restored only after all the inserts.
            Me.Cursor = Cursors.WaitCursor
            SaveBtn2.Enabled = False
            saveandnew.Enabled = False

            ' Each insert opens its own connection built from the MdiMainFrm connection string
            ' with Persist Security Info appended, separate from the field connections used for
            ' the lookups.
            Dim con1 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
            Dim cmd1 As New SqlCommand("insert into ItemHeadTbl
(ItemName,
ItemNameOthLang,
ItemCode,
ItemBarcode,
ItemMode,
ItemUnit,
ItemUnitConv,
ItemCategory,
ItemManufacturer,
ItemRack,
ItemTAXClass,
ItemPurchaseVatPer,
ItemSalesVatPer,
ItemSGSTPer,
ItemCGSTPer,
ItemIGSTPer,
ItemCESSPer,
ItemCostRate,
ItemSaleRate,
ItemWholesaleRate,
ItemMRPRate,
ItemReOrderLevel,
ItemDiscountPer,
ItemDescription,
ItemBatchStatus,
ItemMinRate,
ItemMaxRate,
ItemMinMaxStatus,
ItemSection,
ItemServiceReminder,
ItemServiceRemindDays,
ItemDueTittle,
ItemCountryOfOrigin,
ItemContinuation,
ItemAddons,
ItemAnywareSearch,
ItemSupplier,
ItemRebatePer,
ItemLastCost,
ItemAverageCost,
ItemLandingCost)



values(



@IItemName,
@IItemNameOthLang,
@IItemCode,
@IItemBarcode,
@IItemMode,
@IItemUnit,
@IItemUnitConv,
@IItemCategory,
@IItemManufacturer,
@IItemRack,
@IItemTAXClass,
@IItemPurchaseVatPer,
@IItemSalesVatPer,
@IItemSGSTPer,
@IItemCGSTPer,
@IItemIGSTPer,
@IItemCESSPer,
@IItemCostRate,
@IItemSaleRate,
@IItemWholesaleRate,
@IItemMRPRate,
@IItemReOrderLevel,
@IItemDiscountPer,
@IItemDescription,
@IItemBatchStatus,
@IItemMinRate,
@IItemMaxRate,
@IItemMinMaxStatus,
@IItemSection,
@IItemServiceReminder,
@IItemServiceRemindDays,
@IItemDueTittle,
@IItemCountryOfOrigin,
@IItemContinuation,
@IItemAddons,
@IItemAnywareSearch,
@IItemSupplier,
@IItemRebatePer,
@IItemLastCost,
@IItemAverageCost,
@IItemLandingCost)", con1)

            ' Parameters are added in the order of the column list, though SqlClient binds them by
            ' name. Text fields go in as VarChar, and rates and percentages as Money.
            cmd1.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
            cmd1.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
            cmd1.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
            cmd1.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
            cmd1.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
            cmd1.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text
            ' The item row records whether conversion is used as the literal "Conversion Enabled"
            ' or "Conversion Disabled".
            If UnitCmb.Text = "Unit Conversion" Then
                cmd1.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
            Else
                cmd1.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
            End If

            cmd1.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
            cmd1.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
            cmd1.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
            cmd1.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text

            ' Val parses the leading number and ignores the rest, so "5%" is stored as 5 and an
            ' empty tax box as 0.
            cmd1.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
            cmd1.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)

            cmd1.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
            cmd1.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
            cmd1.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
            cmd1.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)

            ' Non-conversion items store the rates typed in the main boxes. The three conversion
            ' branches below are mutually exclusive, decided by the checkbox and the 4th unit
            ' name, so each rate parameter is added exactly once whichever branch runs.
            If UnitCmb.Text <> "Unit Conversion" Then
                cmd1.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                cmd1.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
                cmd1.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
                cmd1.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)
            Else
                ' With conversion the item row stores the rates of the last filled level: the 2nd
                ' level when MoreConverChk is off, the 3rd when it is on and the 4th name is
                ' empty, and the 4th when the 4th name is filled.
                If MoreConverChk.Checked = False Then
                    ' Example: with MoreConverChk off and Cost2nd "9.5", the item cost rate is
                    ' 9.5, while CostRateTxt, the ratio from the top of the method, still feeds
                    ' the last, average and landing cost below.
                    cmd1.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost2nd.Text)
                    cmd1.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt2nd.Text)
                    cmd1.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale2nd.Text)
                    cmd1.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice2nd.Text)
                End If
                If MoreConverChk.Checked = True And UnitName4th.Text = "" Then
                    cmd1.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost3rd.Text)
                    cmd1.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt3rd.Text)
                    cmd1.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale3rd.Text)
                    cmd1.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice3rd.Text)
                End If
                If MoreConverChk.Checked = True And UnitName4th.Text <> "" Then
                    cmd1.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost4th.Text)
                    cmd1.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt4th.Text)
                    cmd1.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale4th.Text)
                    cmd1.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice4th.Text)
                End If


            End If

            ' The re-order level is also sent as Money, so a fractional level such as "2.5" is
            ' kept.
            cmd1.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
            cmd1.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)

            cmd1.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
            cmd1.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
            cmd1.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
            cmd1.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)
            cmd1.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
            cmd1.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
            cmd1.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
            ' Reminder days go in as text, "0" when the box was empty.
            cmd1.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text
            cmd1.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
            cmd1.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text
            ' Every new item starts with the fixed values "Continue" and "Disable" in these two
            ' columns.
            cmd1.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue"
            cmd1.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable"
            ' The search column joins name, code, barcode and description with single spaces; e.g.
            ' "Rice", "R01", "8901" and an empty description give "Rice R01 8901 " with a trailing
            ' space.
            cmd1.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value = ItemNameTxt.Text & " " & ItemCodeTxt.Text & " " & BarCodeTxt.Text & " " & DescriptionTxt.Text
            cmd1.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = SupplierCMB.Text
            cmd1.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Val(RebatePer.Text)
            ' Last, average and landing cost all start at CostRateTxt. For conversion items that
            ' is the bigger-unit cost divided by its quantity, which can differ from the level
            ' rate stored in ItemCostRate above.
            cmd1.Parameters.Add("@IItemLastCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)
            cmd1.Parameters.Add("@IItemAverageCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)
            cmd1.Parameters.Add("@IItemLandingCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)

            If con1.State = ConnectionState.Open Then
                con1.Close()
            End If
            con1.Open()

            ' Any row count other than 1 only shows "Error". The method does not return, so the
            ' update and the conversion inserts below still run.
            If cmd1.ExecuteNonQuery() = 1 Then
            Else
                MsgForm.MsgLabel.Text = "Error"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If
            con1.Close()
            ' The insert sent the other-language name as VarChar, which converts text to the
            ' server's non-Unicode code page; rewriting it through an NVarChar parameter keeps
            ' characters outside that code page. The row is found by item code, which the lookup
            ' above found unused before the insert.
            With conu
                .ConnectionString = Form1.DTConText.Text
                If conu.State = ConnectionState.Open Then
                    conu.Close()
                End If
                conu.Open()

                cmdu = conu.CreateCommand
                cmdu.CommandType = CommandType.Text
                cmdu.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @ItemNameOthLang where ItemCode = @ItemCode"
                cmdu.Parameters.Add("@ItemNameOthLang", SqlDbType.NVarChar).Value = ItemNameDefLangTxt.Text
                cmdu.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmdu.ExecuteNonQuery()
                conu.Close()
            End With


            ' Each of the four conversion levels is inserted on its own, and only when all ten of
            ' its fields are filled. A level with any blank field is skipped without a message,
            ' and the later levels are still checked.
            If UnitCmb.Text = "Unit Conversion" Then
                If ItemCodeTxt.Text <> "" And UnitNameBigger.Text <> "" And QtyBigger.Text <> "" _
               And ConvUnitBigger.Text <> "" And CostBigger.Text <> "" And RetailAmtBigger.Text <> "" _
               And WholeSaleBigger.Text <> "" And MRPPriceBigger.Text <> "" And BarcodeBigger.Text <> "" _
               And ItemNameBigger.Text <> "" Then

                    Dim con001 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim cmd001 As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName,
ConvLastCost,
ConvAverageCost,
ConvLandingCost)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName,
@CConvLastCost,
@CConvAverageCost,
@CConvLandingCost)", con001)

                    ' Unlike the item row, quantities and prices here are sent as VarChar, so the
                    ' text typed in the level boxes is stored as is. The level cost is also copied
                    ' into the last, average and landing cost columns.
                    cmd001.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                    cmd001.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text
                    ' ConvtedUnit receives the quantity box and ConvMainUnit the unit name box.
                    cmd001.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text
                    cmd001.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text
                    cmd001.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text
                    cmd001.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text
                    cmd001.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text
                    cmd001.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text
                    cmd001.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text
                    cmd001.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text
                    cmd001.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = CostBigger.Text
                    cmd001.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = CostBigger.Text
                    cmd001.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = CostBigger.Text

                    If con001.State = ConnectionState.Open Then
                        con001.Close()
                    End If
                    con001.Open()
                    If cmd001.ExecuteNonQuery() = 1 Then
                    Else
                        ' Failures of the conversion inserts use a plain modal MsgBox. As with the
                        ' item insert, a failure does not stop the remaining steps.
                        MsgBox("Error")
                    End If
                    con001.Close()

                End If


                If ItemCodeTxt.Text <> "" And UnitName2nd.Text <> "" And Qty2nd.Text <> "" _
               And ConvUnit2nd.Text <> "" And Cost2nd.Text <> "" And RetailAmt2nd.Text <> "" _
               And WholeSale2nd.Text <> "" And MRPPrice2nd.Text <> "" And Barcode2nd.Text <> "" _
               And ItemName2nd.Text <> "" Then

                    Dim con002 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim cmd002 As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName,
ConvLastCost,
ConvAverageCost,
ConvLandingCost)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName,
@CConvLastCost,
@CConvAverageCost,
@CConvLandingCost)", con002)

                    ' Level 2 repeats the level-1 mapping with the 2nd set of boxes. It is also
                    ' the level whose rates went into the item row when MoreConverChk is off.
                    cmd002.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                    cmd002.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text
                    cmd002.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text
                    cmd002.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text
                    cmd002.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text
                    cmd002.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text
                    cmd002.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text
                    cmd002.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text
                    cmd002.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text
                    cmd002.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text
                    cmd002.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost2nd.Text
                    cmd002.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost2nd.Text
                    cmd002.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost2nd.Text

                    If con002.State = ConnectionState.Open Then
                        con002.Close()
                    End If
                    con002.Open()
                    If cmd002.ExecuteNonQuery() = 1 Then
                    Else
                        MsgBox("Error")
                    End If
                    con002.Close()

                End If

                If ItemCodeTxt.Text <> "" And UnitName3rd.Text <> "" And Qty3rd.Text <> "" _
                            And ConvUnit3rd.Text <> "" And Cost3rd.Text <> "" And RetailAmt3rd.Text <> "" _
                            And WholeSale3rd.Text <> "" And MRPPrice3rd.Text <> "" And Barcode3rd.Text <> "" _
                            And ItemName3rd.Text <> "" Then

                    Dim con003 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim cmd003 As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName,
ConvLastCost,
ConvAverageCost,
ConvLandingCost)



values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName,
@CConvLastCost,
@CConvAverageCost,
@CConvLandingCost)", con003)

                    ' Level 3 is inserted whenever its fields are full, whether or not
                    ' MoreConverChk is checked; the checkbox only decides which level's rates the
                    ' item row took.
                    cmd003.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                    cmd003.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text
                    cmd003.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text
                    cmd003.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text
                    cmd003.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text
                    cmd003.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text
                    cmd003.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text
                    cmd003.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text
                    cmd003.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text
                    cmd003.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text
                    cmd003.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost3rd.Text
                    cmd003.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost3rd.Text
                    cmd003.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost3rd.Text

                    If con003.State = ConnectionState.Open Then
                        con003.Close()
                    End If
                    con003.Open()
                    If cmd003.ExecuteNonQuery() = 1 Then
                    Else
                        MsgBox("Error")
                    End If
                    con003.Close()

                End If


                If ItemCodeTxt.Text <> "" And UnitName4th.Text <> "" And Qty4th.Text <> "" _
                   And ConvUnit4th.Text <> "" And Cost4th.Text <> "" And RetailAmt4th.Text <> "" _
                   And WholeSale4th.Text <> "" And MRPPrice4th.Text <> "" And Barcode4th.Text <> "" _
                   And ItemName4th.Text <> "" Then
                    Dim con004 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim cmd004 As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName,
ConvLastCost,
ConvAverageCost,
ConvLandingCost)



values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName,
@CConvLastCost,
@CConvAverageCost,
@CConvLandingCost)", con004)

                    ' Level 4 follows the same mapping. When its unit name is filled and
                    ' MoreConverChk is on, its rates are the ones stored on the item row.
                    cmd004.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                    cmd004.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text
                    cmd004.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text
                    cmd004.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text
                    cmd004.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text
                    cmd004.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text
                    cmd004.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text
                    cmd004.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text
                    cmd004.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text
                    cmd004.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text
                    cmd004.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost4th.Text
                    cmd004.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost4th.Text
                    cmd004.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost4th.Text
                    If con004.State = ConnectionState.Open Then
                        con004.Close()
                    End If
                    con004.Open()
                    If cmd004.ExecuteNonQuery() = 1 Then
                    Else
                        MsgBox("Error")
                    End If
                    con004.Close()

                End If

            End If

            ' The cursor and buttons are restored here, after every write has finished.
            Me.Cursor = Cursors.Default
            SaveBtn2.Enabled = True
            saveandnew.Enabled = True

            ' The auto item-code and auto barcode routines run only after a completed save, and
            ' only when their status box reads exactly "Enable"; a save rejected above never
            ' reaches them.
            If ItemCodeStatusTextBox.Text = "Enable" Then
                UpdateItemCodeAuto()
            End If
            If BarcodeStatusTextBox.Text = "Enable" Then
                UpdateAutoBarcode()
            End If

            ' An open list form re-fills both tables from the database so the new item and its
            ' conversion rows appear; if it is closed, it is left alone.
            If ProductListFrm.Visible = True Then
                With ProductListFrm.ItemHeadTblTableAdapter
                    ' The adapters' connection strings are reset from the Form1 and MdiMainFrm
                    ' text boxes right before each Fill.
                    .Connection.ConnectionString = Form1.DTConText.Text
                    .Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)
                End With
                With ProductListFrm.UnitConvertionHeadTableAdapter
                    .Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    .Fill(ProductListFrm.DordaFenDBDataSet.UnitConvertionHead)
                End With
            End If

            ' An open transaction form is refreshed the same way. Then a plain item clears the
            ' fields and closes, while a conversion item first copies the value that matches the
            ' transaction's search mode into its search box.
            If MainTransaction2.Visible = True Then
                With MainTransaction2.ItemHeadTblTableAdapter
                    .Connection.ConnectionString = Form1.DTConText.Text
                    .Fill(MainTransaction2.DordaFenDBDataSet.ItemHeadTbl)
                End With
                With MainTransaction2.UnitConvertionHeadTableAdapter
                    .Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    .Fill(MainTransaction2.DordaFenDBDataSet.UnitConvertionHead)
                End With

                If UnitCmb.Text <> "Unit Conversion" Then
                    ItemNameTxt.Text = ""
                    ItemNameDefLangTxt.Text = ""
                    ItemCodeTxt.Text = ""
                    BarCodeTxt.Text = ""
                    CostRateTxt.Text = ""
                    SalesRateTxt.Text = ""
                    WholeSaleRateTxt.Text = ""
                    MRPTxt.Text = ""
                    MinRateTxt.Text = ""
                    MaxRateTxt.Text = ""
                    ReOrderLevelTxt.Text = ""
                    DiscountPerTxt.Text = ""
                    DescriptionTxt.Text = ""

                    UnitNameBigger.Text = ""
                    QtyBigger.Text = ""
                    CostBigger.Text = ""
                    RetailPerBigger.Text = ""
                    RetailAmtBigger.Text = ""
                    WholePerBigger.Text = ""
                    WholeSaleBigger.Text = ""
                    MRPBPerBigger.Text = ""
                    MRPPriceBigger.Text = ""
                    BarcodeBigger.Text = ""
                    ItemNameBigger.Text = ""

                    UnitName2nd.Text = ""
                    Qty2nd.Text = ""
                    Cost2nd.Text = ""
                    RetailPer2nd.Text = ""
                    RetailAmt2nd.Text = ""
                    WholePer2nd.Text = ""
                    WholeSale2nd.Text = ""
                    MRPBPer2nd.Text = ""
                    MRPPrice2nd.Text = ""
                    Barcode2nd.Text = ""
                    ItemName2nd.Text = ""

                    UnitName3rd.Text = ""
                    Qty3rd.Text = ""
                    Cost3rd.Text = ""
                    RetailPer3rd.Text = ""
                    RetailAmt3rd.Text = ""
                    WholePer3rd.Text = ""
                    WholeSale3rd.Text = ""
                    MRPBPer3rd.Text = ""
                    MRPPrice3rd.Text = ""
                    Barcode3rd.Text = ""
                    ItemName3rd.Text = ""


                    UnitName4th.Text = ""
                    Qty4th.Text = ""
                    Cost4th.Text = ""
                    RetailPer4th.Text = ""
                    RetailAmt4th.Text = ""
                    WholePer4th.Text = ""
                    WholeSale4th.Text = ""
                    MRPBPer4th.Text = ""
                    MRPPrice4th.Text = ""
                    Barcode4th.Text = ""
                    ItemName4th.Text = ""


                    ' Close does not leave the method, so execution continues into the clearing
                    ' block below, which clears the fields again and calls Close a second time.
                    Me.Close()
                Else
                    ' Example: with the transaction in "Barcode Scan" mode, the new barcode is
                    ' placed in SearchText2. A mode other than the four listed leaves the search
                    ' box unchanged. These reads have to happen before the fields are cleared
                    ' below.
                    If MainTransaction2.ItemSearchModeComboBox.Text = "Item Name Search" Then
                        MainTransaction2.SearchText2.Text = ItemNameTxt.Text
                    End If
                    If MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search" Then
                        MainTransaction2.SearchText2.Text = ItemCodeTxt.Text
                    End If
                    If MainTransaction2.ItemSearchModeComboBox.Text = "Barcode Scan" Then
                        MainTransaction2.SearchText2.Text = BarCodeTxt.Text
                    End If
                    If MainTransaction2.ItemSearchModeComboBox.Text = "Def Language Search" Then
                        MainTransaction2.SearchText2.Text = ItemNameDefLangTxt.Text
                    End If
                    Me.Close()
                End If

            End If



            ' Every path reaching here clears the name, code, rate and all four conversion-level
            ' boxes before closing. The combo boxes, tax percentages, rebate, country and
            ' reminder-days boxes keep their values.
            ItemNameTxt.Text = ""
            ItemNameDefLangTxt.Text = ""
            ItemCodeTxt.Text = ""
            BarCodeTxt.Text = ""
            CostRateTxt.Text = ""
            SalesRateTxt.Text = ""
            WholeSaleRateTxt.Text = ""
            MRPTxt.Text = ""
            MinRateTxt.Text = ""
            MaxRateTxt.Text = ""
            ReOrderLevelTxt.Text = ""
            DiscountPerTxt.Text = ""
            DescriptionTxt.Text = ""

            UnitNameBigger.Text = ""
            QtyBigger.Text = ""
            CostBigger.Text = ""
            RetailPerBigger.Text = ""
            RetailAmtBigger.Text = ""
            WholePerBigger.Text = ""
            WholeSaleBigger.Text = ""
            MRPBPerBigger.Text = ""
            MRPPriceBigger.Text = ""
            BarcodeBigger.Text = ""
            ItemNameBigger.Text = ""

            UnitName2nd.Text = ""
            Qty2nd.Text = ""
            Cost2nd.Text = ""
            RetailPer2nd.Text = ""
            RetailAmt2nd.Text = ""
            WholePer2nd.Text = ""
            WholeSale2nd.Text = ""
            MRPBPer2nd.Text = ""
            MRPPrice2nd.Text = ""
            Barcode2nd.Text = ""
            ItemName2nd.Text = ""

            UnitName3rd.Text = ""
            Qty3rd.Text = ""
            Cost3rd.Text = ""
            RetailPer3rd.Text = ""
            RetailAmt3rd.Text = ""
            WholePer3rd.Text = ""
            WholeSale3rd.Text = ""
            MRPBPer3rd.Text = ""
            MRPPrice3rd.Text = ""
            Barcode3rd.Text = ""
            ItemName3rd.Text = ""


            UnitName4th.Text = ""
            Qty4th.Text = ""
            Cost4th.Text = ""
            RetailPer4th.Text = ""
            RetailAmt4th.Text = ""
            WholePer4th.Text = ""
            WholeSale4th.Text = ""
            MRPBPer4th.Text = ""
            MRPPrice4th.Text = ""
            Barcode4th.Text = ""
            ItemName4th.Text = ""
            Me.Close()

        End If
    End Sub


End Class
