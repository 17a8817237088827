' Saves a new item into ItemHeadTbl and, when the unit is "Unit Conversion", up to four conversion
' rows into UnitConvertionHead, then rebuilds the form for the next entry. The click handler works
' through a fixed sequence. It first checks the mode and unit pairing and the min/max rates,
' cleans up the item code and rejects stray leading or trailing spaces. It then fills blank
' numeric boxes with defaults, checks required fields, and runs three lookups that stop the save
' when the item code or barcode is already in use. Only after every check passes does it insert
' the item, rewrite the other-language name, write the conversion rows, run the optional auto-code
' and auto-barcode routines, refresh an open product list and reset the form. Each rejection shows
' a message through MsgForm or ErrorUnwantedSpaces and leaves the form open for correction.
Imports System.Data.SqlClient
Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the save-and-new button. Each check below sits in the Else of the one before it, so
    ''' the first failing check shows its message and ends the handler with nothing written to the
    ''' database. The insert, the conversion rows and the form reset happen only at the innermost
    ''' level.
    ''' </summary>
    Private Sub saveandnew_Click(sender As Object, e As EventArgs) Handles saveandnew.Click
        ' This branch and the next compare exact strings, so the mode and unit combos must hold
        ' these texts exactly as written for the rejection to fire.
        If (ItemModeCmb.Text = "FINISHED GOODS" And UnitCmb.Text = "Unit Conversion") Then
            MsgForm.MsgLabel.Text = "Error, FINISHED GOODS and Unit Conversion will not connet at the same time"
            ' Messages follow one pattern throughout: set the shared label text, show MsgForm,
            ' then force it on top so it is not hidden behind this form.
            MsgForm.Show()
            MsgForm.TopMost = True
        ElseIf (ItemModeCmb.Text = "GROUP ITEMS" And UnitCmb.Text = "Unit Conversion") Then
            MsgForm.MsgLabel.Text = "Error, GROUP ITEMS and Unit Conversion will not connet at the same time"
            MsgForm.Show()
            MsgForm.TopMost = True
        ElseIf (MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0)) Then
            MsgForm.MsgLabel.Text = "Please Enter Minium Rate Or Maximum Rate"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else

            ' Cleanup runs only when this setting box holds exactly this text. Each character
            ' found in BadString is first replaced by a space, and then every space is removed.
            ' For example, "AB-12.3" becomes "AB 12 3" and then "AB123". Spaces the user typed are
            ' dropped as well.
            If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
                Dim t As Integer
                Dim BadString As String
                Dim sText As String
                Dim L As Integer
                sText = ItemCodeTxt.Text
                ' The set holds punctuation and symbols only, so letters and digits are never
                ' touched by the replacement step.
                BadString = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
                L = Len(sText)
                ' Mid and InStr are 1-based, so t runs from 1 to the length, and an empty code
                ' skips the loop. Replacing in place with a single space keeps the length fixed,
                ' so the indexes stay valid while the loop runs.
                For t = 1 To L
                    If InStr(BadString, Mid(sText, t, 1)) <> 0 Then
                        Mid(sText, t, 1) = " "
                    End If
                Next
                ItemCodeTxt.Text = sText
                ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
            End If
            ' Takes the first and last characters of the name, the other-language name, the item
            ' code and the barcode for the space check below. Left and Right return an empty
            ' string for an empty field, so blank fields pass here and are caught later by the
            ' required-field check.
            Dim FullText As String = ItemNameTxt.Text
            Dim Firstletter = Microsoft.VisualBasic.Left(FullText, 1)
            Dim FullTexting As String = ItemNameTxt.Text
            Dim Lastletter = Microsoft.VisualBasic.Right(FullTexting, 1)
            Dim FullText2 As String = ItemNameDefLangTxt.Text
            Dim Firstletter2 = Microsoft.VisualBasic.Left(FullText2, 1)
            Dim FullTexting2 As String = ItemNameDefLangTxt.Text
            Dim Lastletter2 = Microsoft.VisualBasic.Right(FullTexting2, 1)
            Dim FullText3 As String = ItemCodeTxt.Text
            Dim Firstletter3 = Microsoft.VisualBasic.Left(FullText3, 1)
            Dim FullTexting3 As String = ItemCodeTxt.Text
            Dim Lastletter3 = Microsoft.VisualBasic.Right(FullTexting3, 1)
            Dim FullText4 As String = BarCodeTxt.Text
            Dim Firstletter4 = Microsoft.VisualBasic.Left(FullText4, 1)
            Dim FullTexting4 As String = BarCodeTxt.Text
            Dim Lastletter4 = Microsoft.VisualBasic.Right(FullTexting4, 1)
            ' A leading or trailing space in any of the four fields stops the save. When cleanup
            ' is on, the code block above has already removed every space from the item code, so
            ' only the other three fields can trip this check for the code.
            If Firstletter = " " Or Lastletter = " " Or Firstletter2 = " " Or Lastletter2 = " " Or Firstletter3 = " " Or Lastletter3 = " " Or Firstletter4 = " " Or Lastletter4 = " " Then
                ' This rejection uses its own ErrorUnwantedSpaces window rather than MsgForm.
                ErrorUnwantedSpaces.Show()
                ErrorUnwantedSpaces.TopMost = True
            Else

                ' Blank numeric boxes are written back as "0", so the required-field check below
                ' cannot fail on them and Val later reads 0. These defaults stay visible in the
                ' boxes even if a later check rejects the save.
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
                If RebatePer.Text = "" Then
                    RebatePer.Text = "0"
                End If

                ' A blank expiry choice becomes Disabled, and that text is what gets stored as the
                ' batch status.
                If ExpiryCmb.Text = "" Then
                    ExpiryCmb.Text = "Disabled"
                End If

                ' A blank reminder-days box stores "0", switches the reminder off and unticks the
                ' checkbox, so the next block always sets the combo to Disabled in that case.
                If SrvReminderTxt.Text = "" Then
                    SrvReminderTxt.Text = "0"
                    SrvRemindercmb.Text = "Disabled"
                    ReminderChk.Checked = False
                End If

                ' The checkbox decides the stored reminder state, not the combo: whatever the
                ' combo held is overwritten here.
                If ReminderChk.Checked = True Then
                    SrvRemindercmb.Text = "Enabled"
                Else
                    SrvRemindercmb.Text = "Disabled"
                End If

                ' Required-field check. After the defaulting above, the rate, reorder, discount
                ' and expiry entries can no longer be blank. In practice this catches only the
                ' name, the other-language name, the code, the barcode, and the mode, unit,
                ' category, manufacturer, rack and tax class combos.
                If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
                    MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' SaveLastValue_Click runs before any database lookup, so it runs even when a
                    ' duplicate code or barcode then stops the save.
                    SaveLastValue_Click(sender, e)
                    ' The lookups take their connection string from Form1.DTConText, while the
                    ' inserts further down build theirs from MdiMainFrm.DTConText.
                    con2.ConnectionString = Form1.DTConText.Text
                    ' A shared connection still open from earlier use is closed first, because
                    ' calling Open on an already open connection throws.
                    If con2.State = ConnectionState.Open Then con2.Close()
                    con2.Open()
                    cmd2 = con2.CreateCommand
                    cmd2.CommandType = CommandType.Text
                    ' Looks up the item code by exact match. Only the first row returned by the
                    ' reader is read, and its value is what gets compared below.
                    cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
                    cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                    cmd2.ExecuteNonQuery()
                    Dim dr As SqlDataReader = cmd2.ExecuteReader()
                    Dim myString20 As String
                    ' When no row matches, myString20 stays Nothing. VB string equality treats
                    ' Nothing as an empty string, and the item code cannot be empty at this point,
                    ' so the comparison below fails and the save continues.
                    If dr.Read() Then
                        myString20 = dr(0).ToString()
                    End If
                    ' The value has already been copied into myString20, so the comparison below
                    ' does not depend on this connection or its reader.
                    con2.Close()

                    ' A hit returns the same code, so equality means the code is taken. For
                    ' example, entering "A100" when "A100" already exists stops here.
                    If ItemCodeTxt.Text = myString20 Then
                        MsgForm.MsgLabel.Text = "Item Code already exist"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    Else
                        con3.ConnectionString = Form1.DTConText.Text
                        If con3.State = ConnectionState.Open Then con3.Close()
                        con3.Open()
                        cmd3 = con3.CreateCommand
                        cmd3.CommandType = CommandType.Text
                        ' Same lookup pattern, this time for the main barcode against the item
                        ' table.
                        cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                        cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                        cmd3.ExecuteNonQuery()
                        Dim dr3 As SqlDataReader = cmd3.ExecuteReader()
                        Dim myString22 As String
                        ' When no row matches, myString22 stays Nothing, which compares as an
                        ' empty string, so a non-empty barcode passes.
                        If dr3.Read() Then
                            myString22 = dr3(0).ToString()
                        End If
                        con3.Close()
                        If BarCodeTxt.Text = myString22 Then

                            MsgForm.MsgLabel.Text = "Barcode already exist"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        Else

                            '////// Check barcode of Unit Converstion
                            con31.ConnectionString = Form1.DTConText.Text
                            If con31.State = ConnectionState.Open Then con31.Close()
                            con31.Open()
                            cmd31 = con31.CreateCommand
                            cmd31.CommandType = CommandType.Text
                            ' The main barcode must also be unused among the barcodes of every
                            ' conversion row, not only among item barcodes.
                            cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
                            cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                            cmd31.ExecuteNonQuery()
                            Dim dr31 As SqlDataReader = cmd31.ExecuteReader()
                            Dim myString33 As String
                            If dr31.Read() Then
                                myString33 = dr31(0).ToString()
                            End If
                            con31.Close()
                            If BarCodeTxt.Text = myString33 Then

                                MsgForm.MsgLabel.Text = "Barcode Already Exist in Unit Conversions."
                                MsgForm.Show()
                                MsgForm.TopMost = True
                            Else
                                ' Shows a wait cursor and disables both save buttons until the
                                ' writes below finish. They are restored after the conversion rows
                                ' are written.
                                Cursor = Cursors.WaitCursor
                                SaveBtn2.Enabled = False
                                saveandnew.Enabled = False

                                ' Each insert gets its own new connection, built from
                                ' MdiMainFrm.DTConText with Persist Security Info appended.
                                Dim Con As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                ' The 41 columns and the 41 @I-prefixed values pair up by
                                ' position, so both lists must keep the same order and count when
                                ' a column is added or removed.
                                Dim cmd As New SqlCommand("insert into ItemHeadTbl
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
@IItemLandingCost)", Con)


                                ' Parameters bind by name, so the order of these Add calls does
                                ' not matter, but each of the 41 names must be added exactly once
                                ' before the command runs.
                                cmd.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                                cmd.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
                                cmd.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                cmd.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                                cmd.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
                                cmd.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text
                                ' ItemUnitConv stores a flag text derived from the unit choice
                                ' rather than a value typed by the user.
                                If UnitCmb.Text = "Unit Conversion" Then
                                    cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
                                Else
                                    cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
                                End If

                                cmd.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
                                cmd.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
                                cmd.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
                                cmd.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text
                                ' Percent and rate fields go through Val, which reads only the
                                ' leading number. "5%" gives 5, a blank gives 0, and "1,200" gives
                                ' 1 because the comma ends the number.
                                cmd.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
                                cmd.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)
                                cmd.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
                                cmd.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
                                cmd.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
                                cmd.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)

                                ' With unit conversion, the master prices come from a conversion
                                ' level instead of the main price boxes. Level 2nd is used when
                                ' extra conversions are off. Level 3rd is used when they are on
                                ' and 4th has no unit name. Level 4th is used when they are on and
                                ' 4th has a unit name.
                                If UnitCmb.Text = "Unit Conversion" Then

                                    ' The three conditions are mutually exclusive and together
                                    ' cover every combination of the checkbox and the 4th unit
                                    ' name, so exactly one block adds the four rate parameters.
                                    ' For example, extra conversions on with the 4th unit named
                                    ' "Carton" takes the 4th-level prices.
                                    If MoreConverChk.Checked = False Then
                                        cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost2nd.Text)
                                        cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt2nd.Text)
                                        cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale2nd.Text)
                                        cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice2nd.Text)
                                    End If

                                    If MoreConverChk.Checked = True And UnitName4th.Text = "" Then
                                        cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost3rd.Text)
                                        cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt3rd.Text)
                                        cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale3rd.Text)
                                        cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice3rd.Text)
                                    End If

                                    If MoreConverChk.Checked = True And UnitName4th.Text <> "" Then
                                        cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost4th.Text)
                                        cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt4th.Text)
                                        cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale4th.Text)
                                        cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice4th.Text)
                                    End If
                                Else
                                    ' Without unit conversion, the master prices come straight
                                    ' from the main price boxes, which were set to "0" above if
                                    ' left blank.
                                    cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                                    cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
                                    cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
                                    cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)

                                End If

                                cmd.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
                                cmd.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)
                                cmd.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
                                ' The batch status stores the expiry combo text, which is Disabled
                                ' when the combo was left blank.
                                cmd.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
                                cmd.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
                                cmd.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)

                                cmd.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
                                cmd.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
                                ' The reminder state is the value set from the checkbox above. The
                                ' days are stored as text, "0" when the box was left blank.
                                cmd.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
                                cmd.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text
                                cmd.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
                                cmd.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text
                                ' Every new item starts with these fixed Continue and Disable
                                ' values rather than anything taken from the form.
                                cmd.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue"
                                cmd.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable"

                                ' The search text joins the name, code, barcode and description
                                ' with single spaces. For example, "Rice", "R01", "123" and an
                                ' empty description give "Rice R01 123 " with a trailing space.
                                cmd.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value = ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text


                                cmd.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = SupplierCMB.Text
                                cmd.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Val(RebatePer.Text)
                                ' Last, average and landing cost all start from CostRateTxt in
                                ' both branches, even when the master cost rate above was taken
                                ' from a conversion level.
                                cmd.Parameters.Add("@IItemLastCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                                cmd.Parameters.Add("@IItemAverageCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                                cmd.Parameters.Add("@IItemLandingCost", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                                ' Con was created just above and is not yet open, so this check
                                ' only guards the Open call.
                                If Con.State = ConnectionState.Open Then
                                    Con.Close()
                                End If
                                Con.Open()
                                Dim RowAffected As Integer
                                ' One affected row means the insert succeeded. Any other count
                                ' shows a generic Error message, and the steps after this still
                                ' run.
                                RowAffected = cmd.ExecuteNonQuery()
                                If RowAffected = 1 Then

                                Else
                                    MsgForm.MsgLabel.Text = "Error"
                                    MsgForm.Show()
                                    MsgForm.TopMost = True
                                End If
                                Con.Close()
                                ' Second write to the new row, matched by the item code that the
                                ' lookup above found unused.
                                conu.ConnectionString = Form1.DTConText.Text
                                If conu.State = ConnectionState.Open Then conu.Close()
                                conu.Open()
                                cmdu = conu.CreateCommand
                                cmdu.CommandType = CommandType.Text
                                ' The other-language name is written again, this time as an
                                ' NVarChar parameter, whereas the insert sent it as VarChar, so
                                ' Unicode text is not converted to a non-Unicode code page on the
                                ' way.
                                cmdu.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @ItemNameOthLang where ItemCode = @ItemCode"
                                cmdu.Parameters.Add("@ItemNameOthLang", SqlDbType.NVarChar).Value = ItemNameDefLangTxt.Text
                                cmdu.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                cmdu.ExecuteNonQuery()
                                conu.Close()

                                '///////////Save New Unit Conversions

                                If UnitCmb.Text = "Unit Conversion" Then
                                    ' Each conversion level (Bigger, 2nd, 3rd, 4th) is saved only
                                    ' when all nine of its boxes and the item code are filled. A
                                    ' level with any blank box is skipped without a message. The
                                    ' 3rd and 4th levels are not tied to MoreConverChk here, so
                                    ' filled boxes are saved either way.
                                    If ItemCodeTxt.Text <> "" And UnitNameBigger.Text <> "" And QtyBigger.Text <> "" And ConvUnitBigger.Text <> "" And CostBigger.Text <> "" And RetailAmtBigger.Text <> "" And WholeSaleBigger.Text <> "" And MRPPriceBigger.Text <> "" And BarcodeBigger.Text <> "" And ItemNameBigger.Text <> "" Then

                                        ' Every level uses its own connection and command with the
                                        ' same 13-column insert, and its rows are linked to the
                                        ' item only through ConvItemCode.
                                        Dim ConBigger As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                        Dim cmdBigger As New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", ConBigger)

                                        ' Unlike the item insert, conversion values are passed as
                                        ' VarChar text exactly as typed, without Val, so any
                                        ' numeric conversion is left to the database.
                                        cmdBigger.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                        cmdBigger.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text
                                        cmdBigger.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text
                                        cmdBigger.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text
                                        cmdBigger.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text
                                        cmdBigger.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text
                                        cmdBigger.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text
                                        cmdBigger.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text
                                        cmdBigger.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text
                                        cmdBigger.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text

                                        ' Last, average and landing cost for a level all start at
                                        ' that level's cost.
                                        cmdBigger.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = CostBigger.Text
                                        cmdBigger.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = CostBigger.Text
                                        cmdBigger.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = CostBigger.Text

                                        If ConBigger.State = ConnectionState.Open Then
                                            ConBigger.Close()
                                        End If

                                        ConBigger.Open()
                                        ' RowAffected is reused from the item insert. A count
                                        ' other than 1 shows a plain MsgBox instead of MsgForm,
                                        ' and the next level is still attempted.
                                        RowAffected = cmdBigger.ExecuteNonQuery()
                                        If (RowAffected = 1) Then
                                        Else
                                            MsgBox("Error")
                                        End If
                                        ConBigger.Close()
                                    End If

                                    ' The 2nd level follows the same pattern, fed from the
                                    ' 2nd-level boxes. These same boxes also supplied the master
                                    ' prices when extra conversions are off.
                                    If ItemCodeTxt.Text <> "" And UnitName2nd.Text <> "" And Qty2nd.Text <> "" And ConvUnit2nd.Text <> "" And Cost2nd.Text <> "" And RetailAmt2nd.Text <> "" And WholeSale2nd.Text <> "" And MRPPrice2nd.Text <> "" And Barcode2nd.Text <> "" And ItemName2nd.Text <> "" Then

                                        Dim Con2nd As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                        Dim cmd2nd As New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", Con2nd)

                                        cmd2nd.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                        cmd2nd.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text
                                        cmd2nd.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text
                                        cmd2nd.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text
                                        cmd2nd.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text
                                        cmd2nd.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text
                                        cmd2nd.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text
                                        cmd2nd.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text
                                        cmd2nd.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text
                                        cmd2nd.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text

                                        cmd2nd.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost2nd.Text
                                        cmd2nd.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost2nd.Text
                                        cmd2nd.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost2nd.Text


                                        If Con2nd.State = ConnectionState.Open Then
                                            Con2nd.Close()
                                        End If

                                        Con2nd.Open()
                                        RowAffected = cmd2nd.ExecuteNonQuery()
                                        If (RowAffected = 1) Then
                                        Else
                                            MsgBox("Error")
                                        End If
                                        Con2nd.Close()
                                    End If

                                    ' The 3rd level follows the same pattern from the 3rd-level
                                    ' boxes, which supplied the master prices when extra
                                    ' conversions are on and the 4th unit is unnamed.
                                    If ItemCodeTxt.Text <> "" And UnitName3rd.Text <> "" And Qty3rd.Text <> "" And ConvUnit3rd.Text <> "" And Cost3rd.Text <> "" And RetailAmt3rd.Text <> "" And WholeSale3rd.Text <> "" And MRPPrice3rd.Text <> "" And Barcode3rd.Text <> "" And ItemName3rd.Text <> "" Then
                                        Dim Conim As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                        Dim cmdim As New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", Conim)

                                        cmdim.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                        cmdim.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text
                                        cmdim.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text
                                        cmdim.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text
                                        cmdim.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text
                                        cmdim.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text
                                        cmdim.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text
                                        cmdim.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text
                                        cmdim.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text
                                        cmdim.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text

                                        cmdim.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost3rd.Text
                                        cmdim.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost3rd.Text
                                        cmdim.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost3rd.Text

                                        If Conim.State = ConnectionState.Open Then
                                            Conim.Close()
                                        End If

                                        Conim.Open()
                                        RowAffected = cmdim.ExecuteNonQuery()
                                        If (RowAffected = 1) Then
                                        Else
                                            MsgBox("Error")
                                        End If
                                        Conim.Close()
                                    End If

                                    ' The 4th level follows the same pattern from the 4th-level
                                    ' boxes. Its unit name also decided the master price level
                                    ' above.
                                    If ItemCodeTxt.Text <> "" And UnitName4th.Text <> "" And Qty4th.Text <> "" And ConvUnit4th.Text <> "" And Cost4th.Text <> "" And RetailAmt4th.Text <> "" And WholeSale4th.Text <> "" And MRPPrice4th.Text <> "" And Barcode4th.Text <> "" And ItemName4th.Text <> "" Then
                                        Dim Ci As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                                        Dim cmdi As New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", Ci)
                                        cmdi.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                        cmdi.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text
                                        cmdi.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text
                                        cmdi.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text
                                        cmdi.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text
                                        cmdi.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text
                                        cmdi.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text
                                        cmdi.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text
                                        cmdi.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text
                                        cmdi.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text

                                        cmdi.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost4th.Text
                                        cmdi.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = Cost4th.Text
                                        cmdi.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = Cost4th.Text

                                        If Ci.State = ConnectionState.Open Then
                                            Ci.Close()
                                        End If

                                        Ci.Open()
                                        RowAffected = cmdi.ExecuteNonQuery()
                                        If (RowAffected = 1) Then
                                        Else
                                            MsgBox("Error")
                                        End If
                                        Ci.Close()
                                    End If

                                End If
                                ' The cursor and buttons are restored here whether or not any
                                ' insert reported an error.
                                Cursor = Cursors.Default
                                SaveBtn2.Enabled = True
                                saveandnew.Enabled = True

                                '//////// Auto Update Item Code
                                If ItemCodeStatusTextBox.Text = "Enable" Then
                                    ' Runs only when the status box holds exactly "Enable", and
                                    ' only after the item and its conversion rows have been
                                    ' written.
                                    UpdateItemCodeAuto()
                                End If

                                ' Same rule for the barcode routine, which runs after the
                                ' item-code routine.
                                If BarcodeStatusTextBox.Text = "Enable" Then
                                    UpdateAutoBarcode()
                                End If

                                ' An open product list is refilled from the database, with its
                                ' adapter pointed at the current connection string, so the new
                                ' item shows there. A hidden list is left alone.
                                If ProductListFrm.Visible = True Then
                                    ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                                    ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)
                                End If

                                ' Starts the new entry: all controls are removed and rebuilt by
                                ' InitializeComponent, which returns every box to its designer
                                ' default.
                                Me.Controls.Clear()
                                Me.InitializeComponent()
                                ' The load handler then reruns its setup on the fresh controls,
                                ' with e passed as both the sender and the arguments.
                                NewItemFrm_Load(e, e)
                                ' The rebuilt RectangleShape2 is stretched to cover the whole form
                                ' from its top-left corner.
                                RectangleShape2.Width = Me.Width
                                RectangleShape2.Height = Me.Height
                                RectangleShape2.Left = 0
                                RectangleShape2.Top = 0

                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
