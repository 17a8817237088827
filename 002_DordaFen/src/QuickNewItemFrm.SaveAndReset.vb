' Saves a new stock item typed into the quick-entry form to SQL Server, then rebuilds the form so
' the next item can be entered. The save button handler fills in fixed defaults, checks the typed
' values, and rejects an item code or barcode already in ItemHeadTbl, or a barcode already in
' UnitConvertionHead. It then inserts the item row and rewrites its other-language name. For some
' item modes it adds a matching ledger, and when unit conversion is chosen it adds one
' UnitConvertionHead row for each fully filled conversion level. After a successful pass it
' advances the code and barcode serial counters, refreshes the item lists on other open forms, and
' recreates every control on this form.
Imports QRCoder
Imports System.Data
Imports System.Data.SqlClient
Imports ZXing
Imports ZXing.QrCode
Imports ZXing.Common
Imports System.Drawing.Imaging

Imports IDAutomation.Windows.Forms.LinearBarCode

Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the save-and-new button. Each early exit returns before any row is written. Once the
    ''' item insert has run, the later steps run in order: the name update, the ledger, the
    ''' conversion rows, the serial counters, the list refresh and the form reset.
    ''' </summary>
    Private Sub saveandnew_Click(sender As Object, e As EventArgs) Handles saveandnew.Click
        ' The six assignments below run before any check. Their values therefore stay on the form
        ' even when a check rejects the save. The other-language name mirrors the item name, and
        ' the item code starts as a copy of the barcode.
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"

        ' The first three checks only show a message, and nothing is saved. Finished goods and
        ' group items cannot use the "Unit Conversion" unit.
        If ItemModeCmb.Text = "FINISHED GOODS" And UnitCmb.Text = "Unit Conversion" Then
            MsgBox("Error, FINISHED GOODS and Unit Conversion will not connet at the same time")
        ElseIf ItemModeCmb.Text = "GROUP ITEMS" And UnitCmb.Text = "Unit Conversion" Then
            MsgBox("Error, GROUP ITEMS and Unit Conversion will not connet at the same time")
        ElseIf MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0) Then
            MsgBox("Please Enter Minium Rate Or Maximum Rate")
        Else
            ' Special characters are turned into spaces, and then every space is removed. Ordinary
            ' spaces go as well. For example, "AB-12 X" becomes "AB 12 X" and then "AB12X". The
            ' barcode keeps its own characters, so code and barcode can differ after this step.
            If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
                Dim Str_Legacy As String = ItemCodeTxt.Text, Charset As String, C As Integer

                '   Determine which characters should be REMOVED from the string
                Charset = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"

                '   Loop through each character in the string inspecting for Charset
                For C = 1 To Len(Str_Legacy)
                    '       If an invalid char is found, replace it with a Space
                    If InStr(Charset, Mid$(Str_Legacy, C, 1)) Then Mid$(Str_Legacy, C, 1) = " "
                Next C
                ' The cleaned string is written back before the space check below, so that check
                ' sees the stripped code.
                ItemCodeTxt.Text = Str_Legacy
                ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
            End If

            ' These eight variables hold the first and last character of the name, the
            ' other-language name, the item code and the barcode. They are used only by the
            ' leading and trailing space test.
            Dim itmname_name_left, item_name_name_right, defitmname_name_left, defitmname_name_right, itmcode_left, itmcode_right, barcode_left, barcode_right As String

            Dim ItmNameStr As String = ItemNameTxt.Text
            ' Strings.Left and Strings.Right return "" for empty text, so an empty field passes
            ' the space test. It is caught later by the completeness check.
            itmname_name_left = Strings.Left(ItmNameStr, 1)
            Dim ItmNameStr2 As String = ItemNameTxt.Text
            item_name_name_right = Strings.Right(ItmNameStr2, 1)

            Dim ItmNameStrDef As String = ItemNameDefLangTxt.Text
            defitmname_name_left = Strings.Left(ItmNameStrDef, 1)
            Dim ItmNameStrDef2 As String = ItemNameDefLangTxt.Text
            defitmname_name_right = Strings.Right(ItmNameStrDef2, 1)

            Dim ItmCodeStr As String = ItemCodeTxt.Text
            itmcode_left = Strings.Left(ItmCodeStr, 1)
            Dim ItmCodeStr2 As String = ItemCodeTxt.Text
            itmcode_right = Strings.Right(ItmCodeStr2, 1)

            Dim ItmBarCodeStr As String = BarCodeTxt.Text
            barcode_left = Strings.Left(ItmBarCodeStr, 1)
            Dim ItmBarCodeStr2 As String = BarCodeTxt.Text
            barcode_right = Strings.Right(ItmBarCodeStr2, 1)

            ' Any field that begins or ends with a space stops the save. For example, a name of "
            ' Pen" gives " " as its left character, so the error form opens and the handler exits
            ' before touching the database.
            If itmname_name_left = " " Or item_name_name_right = " " Or defitmname_name_left = " " Or defitmname_name_right = " " Or itmcode_left = " " Or itmcode_right = " " Or barcode_left = " " Or barcode_right = " " Then
                ' The error form is shown without blocking and kept on top. Exit Sub leaves all
                ' typed values in place so the user can correct them.
                ErrorUnwantedSpaces.Show()
                ErrorUnwantedSpaces.TopMost = True
                Exit Sub
            End If
            ' Blank rate, level and discount boxes become "0". This keeps them from failing the
            ' completeness check and gives Val a digit to read when the parameters are built.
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
            ' An empty reminder-days box forces zero days and clears the reminder checkbox. The
            ' checkbox state alone then decides whether the reminder combo says "Enabled" or
            ' "Disabled".
            If SrvReminderTxt.Text = "" Then
                SrvReminderTxt.Text = "0"
                SrvRemindercmb.Text = "Disabled"
                ReminderChk.Checked = False
            End If
            If ReminderChk.Checked = True Then
                SrvRemindercmb.Text = "Enabled"
            Else
                SrvRemindercmb.Text = "Disabled"
            End If

            ' Any single empty field rejects the save. The rate boxes were defaulted above, so
            ' this mostly catches the names, code, barcode, mode, unit, category and tax class.
            ' For example, with special characters rejected, a barcode of "***" leaves the item
            ' code as "" and fails here.
            If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
                MsgBox("Please Fill Compleatly")
            Else

                ' SaveLastValue_Click runs with the same sender and arguments before any
                ' uniqueness check. Its effects therefore happen even when a duplicate code or
                ' barcode later stops the save.
                SaveLastValue_Click(sender, e)
                ' con2 is a form-level connection reused on each save. It is closed if it was left
                ' open, so that Open is not called on a connection that is already open.
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                ' Looks up the typed item code in ItemHeadTbl. The query is executed twice, first
                ' with ExecuteNonQuery and then with ExecuteReader, and only the reader's result
                ' is used.
                cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
                cmd2.Parameters.AddWithValue("@ItemCode", ItemCodeTxt.Text)
                cmd2.ExecuteNonQuery()
                Dim DR2 As SqlDataReader
                DR2 = cmd2.ExecuteReader
                Dim sample = ""
                ' Only the first matching row is read. When no row matches, sample stays "".
                If DR2.Read Then
                    sample = DR2.Item(0).ToString
                End If
                con2.Close()

                ' The item code is known to be non-empty at this point, so equality with sample
                ' can only mean a matching row was found. Exiting here writes nothing.
                If ItemCodeTxt.Text = sample Then
                    MsgBox("Item Code already exist")
                    Exit Sub
                End If
                ' The same lookup pattern checks the barcode against the main item table.
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", BarCodeTxt.Text)
                cmd3.ExecuteNonQuery()
                Dim DR3 As SqlDataReader
                DR3 = cmd3.ExecuteReader
                Dim sample2 = ""
                If DR3.Read Then
                    sample2 = DR3.Item(0).ToString
                End If
                con3.Close()

                If BarCodeTxt.Text = sample2 Then
                    MsgBox("Barcode already exist")
                    Exit Sub
                End If

                ' The barcode is also checked against barcodes stored for conversion units. A new
                ' item therefore cannot take a barcode already used by another item's pack unit.
                con31.ConnectionString = Form1.DTConText.Text
                If con31.State = ConnectionState.Open Then con31.Close()
                con31.Open()
                cmd31 = con31.CreateCommand
                cmd31.CommandType = CommandType.Text
                cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
                cmd31.Parameters.AddWithValue("@ConvBarcode", BarCodeTxt.Text)
                cmd31.ExecuteNonQuery()
                Dim DR32 As SqlDataReader
                DR32 = cmd31.ExecuteReader
                Dim sample32 = ""
                If DR32.Read Then
                    sample32 = DR32.Item(0).ToString
                End If
                con31.Close()

                ' As with the item code, sample32 stays "" when nothing matched. The barcode is
                ' non-empty here, so a match means a real conflict.
                If BarCodeTxt.Text = sample32 Then
                    MsgBox("Barcode Already Exist in Unit Conversions.")
                    Exit Sub
                End If


                ' The wait cursor and disabled buttons block a second click while rows are being
                ' written. The Finally block below restores all three.
                Cursor = Cursors.WaitCursor
                SaveBtn2.Enabled = False
                saveandnew.Enabled = False
                ' The insert connection is built from MdiMainFrm's connection text with Persist
                ' Security Info added. The lookups above used Form1's text. It is created outside
                ' the Try so that Finally can always dispose it.
                Dim SqlConnection5 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                Try
                ' Inserts one ItemHeadTbl row. Every value is passed as a typed parameter. Text
                ' fields go as VarChar, and numeric fields go as Money after Val.
                Dim command5 As New SqlCommand("insert into ItemHeadTbl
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
ItemRebatePer)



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
@IItemRebatePer)", SqlConnection5)

                ' Name, code, barcode, mode and unit are taken from the form after the defaults,
                ' the copying and the character stripping above.
                command5.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                command5.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
                command5.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                command5.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                command5.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
                command5.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text

                ' ItemUnitConv is derived from the unit choice. "Unit Conversion" stores
                ' "Conversion Enabled", and any other unit stores "Conversion Disabled".
                If UnitCmb.Text = "Unit Conversion" Then
                    command5.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
                Else
                    command5.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
                End If

                command5.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
                command5.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
                command5.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
                command5.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text
                ' Tax percentages go through Val, which reads leading digits and stops at the
                ' first non-numeric character. For example, "12.5%" gives 12.5 and an empty box
                ' gives 0.
                command5.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
                command5.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)
                command5.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
                command5.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
                command5.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
                command5.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)

                ' The four rate parameters come from different boxes depending on the unit
                ' setting. Without unit conversion they come from the main rate boxes. With
                ' conversion they come from the 2nd level when MoreConverChk is clear, the 3rd
                ' level when it is checked and UnitName4th is empty, and the 4th level when it is
                ' checked and UnitName4th is filled. For example, with MoreConverChk checked,
                ' UnitName3rd "Box" and UnitName4th empty, ItemCostRate is Val(Cost3rd.Text).
                If UnitCmb.Text <> "Unit Conversion" Then
                    command5.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                    command5.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
                    command5.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
                    command5.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)
                Else
                    ' With MoreConverChk clear, only the first block adds the rate parameters.
                    ' With it checked, exactly one of the two later blocks runs, depending on
                    ' UnitName4th. Each rate parameter is therefore added once.
                    If MoreConverChk.Checked = False Then
                        command5.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost2nd.Text)
                        command5.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt2nd.Text)
                        command5.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale2nd.Text)
                        command5.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice2nd.Text)
                    End If
                    If MoreConverChk.Checked = True And UnitName4th.Text = "" Then
                        command5.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost3rd.Text)
                        command5.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt3rd.Text)
                        command5.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale3rd.Text)
                        command5.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice3rd.Text)
                    End If
                    If MoreConverChk.Checked = True And UnitName4th.Text <> "" Then
                        command5.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(Cost4th.Text)
                        command5.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(RetailAmt4th.Text)
                        command5.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSale4th.Text)
                        command5.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPPrice4th.Text)
                    End If
                End If
                ' Reorder level and discount were defaulted to "0" when blank, so Val yields at
                ' least 0 for them.
                command5.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
                command5.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)
                command5.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
                ' The batch status column receives the expiry combo's text, which was set to
                ' "Disabled" at the start of the handler.
                command5.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
                command5.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
                command5.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)
                ' Min and max rates are stored whatever the status. The earlier check only
                ' requires them to be non-zero when the status is "Enabled".
                command5.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
                command5.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
                command5.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
                ' Reminder days are stored as text, not as a number. They are "0" when the box was
                ' left blank.
                command5.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text

                command5.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
                command5.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text
                ' Continuation, add-ons, supplier and rebate get fixed values for every item saved
                ' from this form.
                command5.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue"
                command5.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable"
                ' The search column joins name, item code, barcode and description with single
                ' spaces. For example, name "Pen", barcode "AB-1" (so code "AB1") and an empty
                ' description give "Pen AB1 AB-1 " with a trailing space.
                command5.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value = ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text
                command5.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = "Supplier"
                command5.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Val(0)


                ' The connection is opened only just before the insert runs and is closed right
                ' after it.
                If (SqlConnection5.State = ConnectionState.Open) Then SqlConnection5.Close()
                SqlConnection5.Open()
                ' One affected row is expected. Any other count shows "Error", and the handler
                ' still goes on to the steps below.
                If command5.ExecuteNonQuery = 1 Then

                Else
                    MsgBox("Error")
                End If
                SqlConnection5.Close()
                ' A separate update writes the other-language name again, this time as NVarChar,
                ' so Unicode text reaches the server as Unicode. The insert above sent it as
                ' VarChar. The row is found by the item code just inserted.
                conu.ConnectionString = Form1.DTConText.Text
                If conu.State = ConnectionState.Open Then conu.Close()
                conu.Open()
                cmdu = conu.CreateCommand
                cmdu.CommandType = CommandType.Text
                cmdu.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @ItemNameOthLang where ItemCode = @ItemCode"
                cmdu.Parameters.Add("@ItemNameOthLang", SqlDbType.NVarChar).Value = ItemNameDefLangTxt.Text
                cmdu.Parameters.AddWithValue("@ItemCode", ItemCodeTxt.Text)
                cmdu.ExecuteNonQuery()
                conu.Close()

                ' A fixed-asset item gets a ledger of the same name, unless a ledger with that
                ' exact name already exists.
                If ItemModeCmb.Text = "FIXED ASSET" Then
                    con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                    If con372.State = ConnectionState.Open Then con372.Close()
                    con372.Open()
                    cmd372 = con372.CreateCommand
                    cmd372.CommandType = CommandType.Text
                    ' This uses the same lookup pattern as the uniqueness checks. sample372 stays
                    ' "" when no ledger has the item's name.
                    cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
                    cmd372.Parameters.AddWithValue("@LedName", ItemNameTxt.Text)
                    cmd372.ExecuteNonQuery()
                    Dim DR372 As SqlDataReader
                    DR372 = cmd372.ExecuteReader
                    Dim sample372 = ""
                    If DR372.Read Then
                        sample372 = DR372.Item(0).ToString
                    End If
                    con372.Close()

                    ' For example, an item "Printer" inserts a ledger only when no "Printer"
                    ' ledger was found. If one exists, sample372 equals the name and no row is
                    ' added.
                    If sample372 <> ItemNameTxt.Text Then
                        Dim SqlConnection373 As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                        ' The ledger uses the item name as both display name and ledger name, and
                        ' the item code as its ID. The contact and tax fields are filled with the
                        ' "Nill" placeholder.
                        Dim command373 As New SqlCommand("insert into LedgerHeadTbl
(LedDisplayName,
LedName,
LedgID,
LedTaxReg,
LedMobNo,
LedAddress,
LedDescription,
LedCreditLimitAmt,
LedCreditLimitAmtPermission,
LedCreditDaysLimit,
LedCreditDaysPermission,
LedLedgerType,
LedgerUnder,
LedDashboardDisplay,
LedAct,
LedState,
LedStateID,
LedAccountSpecific,
LedArea,
LedEmail,
LedDefaultPricelist,
LedDefaultMOP,
LedDefaultDiscPer,
DefTAXCatShortNo)



values(



@LLedDisplayName,
@LLedName,
@LLedgID,
@LLedTaxReg,
@LLedMobNo,
@LLedAddress,
@LLedDescription,
@LLedCreditLimitAmt,
@LLedCreditLimitAmtPermission,
@LLedCreditDaysLimit,
@LLedCreditDaysPermission,
@LLedLedgerType,
@LLedgerUnder,
@LLedDashboardDisplay,
@LLedAct,
@LLedState,
@LLedStateID,
@LLedAccountSpecific,
@LLedArea,
@LLedEmail,
@LLedDefaultPricelist,
@LLedDefaultMOP,
@LLedDefaultDiscPer,
@LDefTAXCatShortNo)", SqlConnection373)

                        command373.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                        command373.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                        command373.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        command373.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                        command373.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                        command373.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                        command373.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                        ' Fixed-asset ledgers are typed "Fixed Assets" under "Assets", shown as
                        ' "FIXED ASSETS" on the dashboard, and carry a debit ("Dr") side.
                        command373.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets"
                        command373.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets"
                        command373.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS"
                        command373.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                        command373.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                        command373.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                        command373.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"
                        If (SqlConnection373.State = ConnectionState.Open) Then
                            SqlConnection373.Close()
                        End If
                        SqlConnection373.Open()
                        ' As with the item insert, a count other than one shows "Error" and the
                        ' handler continues.
                        If command373.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnection373.Close()
                    End If
                End If

                ' Consumable items follow the same ledger pattern, with a different ledger type
                ' and group.
                If ItemModeCmb.Text = "CONSUMABLES" Then
                    con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                    If con372.State = ConnectionState.Open Then con372.Close()
                    con372.Open()
                    cmd372 = con372.CreateCommand
                    cmd372.CommandType = CommandType.Text
                    cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
                    cmd372.Parameters.AddWithValue("@LedName", ItemNameTxt.Text)
                    cmd372.ExecuteNonQuery()
                    Dim DR372 As SqlDataReader
                    DR372 = cmd372.ExecuteReader
                    Dim sample372 = ""
                    If DR372.Read Then
                        sample372 = DR372.Item(0).ToString
                    End If
                    con372.Close()

                    If sample372 <> ItemNameTxt.Text Then
                        Dim SqlConnection373 As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                        ' This insert has the same columns and parameters as the fixed-asset
                        ' ledger. Only the ledger type, group and dashboard value differ.
                        Dim command373 As New SqlCommand("insert into LedgerHeadTbl
(LedDisplayName,
LedName,
LedgID,
LedTaxReg,
LedMobNo,
LedAddress,
LedDescription,
LedCreditLimitAmt,
LedCreditLimitAmtPermission,
LedCreditDaysLimit,
LedCreditDaysPermission,
LedLedgerType,
LedgerUnder,
LedDashboardDisplay,
LedAct,
LedState,
LedStateID,
LedAccountSpecific,
LedArea,
LedEmail,
LedDefaultPricelist,
LedDefaultMOP,
LedDefaultDiscPer,
DefTAXCatShortNo)



values(



@LLedDisplayName,
@LLedName,
@LLedgID,
@LLedTaxReg,
@LLedMobNo,
@LLedAddress,
@LLedDescription,
@LLedCreditLimitAmt,
@LLedCreditLimitAmtPermission,
@LLedCreditDaysLimit,
@LLedCreditDaysPermission,
@LLedLedgerType,
@LLedgerUnder,
@LLedDashboardDisplay,
@LLedAct,
@LLedState,
@LLedStateID,
@LLedAccountSpecific,
@LLedArea,
@LLedEmail,
@LLedDefaultPricelist,
@LLedDefaultMOP,
@LLedDefaultDiscPer,
@LDefTAXCatShortNo)", SqlConnection373)

                        command373.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                        command373.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                        command373.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        command373.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                        command373.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                        command373.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                        command373.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                        ' Consumable ledgers are typed "Expenses" under "Indirect Expenses", with
                        ' the dashboard display set to "NONE".
                        command373.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses"
                        command373.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                        command373.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE"
                        command373.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                        command373.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                        command373.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                        command373.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                        command373.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"
                        If (SqlConnection373.State = ConnectionState.Open) Then
                            SqlConnection373.Close()
                        End If
                        SqlConnection373.Open()
                        If command373.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnection373.Close()
                    End If
                End If

                ' For the conversion unit, up to four conversion rows are written, one each for
                ' the bigger, 2nd, 3rd and 4th levels. Each row is tied to the item by its code.
                If UnitCmb.Text = "Unit Conversion" Then
                    ' A level is written only when the item code and all nine of the level's
                    ' fields are non-empty. A partly filled level is skipped without any message.
                    If ItemCodeTxt.Text <> "" And UnitNameBigger.Text <> "" And QtyBigger.Text <> "" And ConvUnitBigger.Text <> "" And CostBigger.Text <> "" And RetailAmtBigger.Text <> "" And WholeSaleBigger.Text <> "" And MRPPriceBigger.Text <> "" And BarcodeBigger.Text <> "" And ItemNameBigger.Text <> "" Then

                        Dim SqlConnetionConversionUpdate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                        ' Conversion quantities and prices are stored as VarChar text taken
                        ' straight from the boxes, not converted with Val. For example, a quantity
                        ' of "12" is stored as the text "12".
                        Dim commandConversionUpdate As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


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
@CConvItemName)", SqlConnetionConversionUpdate)
                        ' ConvMainUnit takes the level's unit name and ConvtedUnit takes its
                        ' quantity, following the box names on this form.
                        commandConversionUpdate.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        commandConversionUpdate.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text
                        commandConversionUpdate.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text

                        If (SqlConnetionConversionUpdate.State = ConnectionState.Open) Then
                            SqlConnetionConversionUpdate.Close()
                        End If
                        SqlConnetionConversionUpdate.Open()
                        ' A count other than one shows "Error", and the remaining levels are still
                        ' tried.
                        If commandConversionUpdate.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnetionConversionUpdate.Close()
                    End If
                    ' The 2nd level follows the same all-fields-filled rule as the bigger level.
                    If ItemCodeTxt.Text <> "" And UnitName2nd.Text <> "" And Qty2nd.Text <> "" And ConvUnit2nd.Text <> "" And Cost2nd.Text <> "" And RetailAmt2nd.Text <> "" And WholeSale2nd.Text <> "" And MRPPrice2nd.Text <> "" And Barcode2nd.Text <> "" And ItemName2nd.Text <> "" Then

                        Dim SqlConnetionConversionUpdate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                        Dim commandConversionUpdate As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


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
@CConvItemName)", SqlConnetionConversionUpdate)
                        commandConversionUpdate.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        commandConversionUpdate.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text
                        commandConversionUpdate.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text

                        If (SqlConnetionConversionUpdate.State = ConnectionState.Open) Then
                            SqlConnetionConversionUpdate.Close()
                        End If
                        SqlConnetionConversionUpdate.Open()
                        If commandConversionUpdate.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnetionConversionUpdate.Close()
                    End If
                    ' The 3rd level is written whenever its fields are filled, whatever the state
                    ' of MoreConverChk. That checkbox only affects which rates go into the item
                    ' row.
                    If ItemCodeTxt.Text <> "" And UnitName3rd.Text <> "" And Qty3rd.Text <> "" And ConvUnit3rd.Text <> "" And Cost3rd.Text <> "" And RetailAmt3rd.Text <> "" And WholeSale3rd.Text <> "" And MRPPrice3rd.Text <> "" And Barcode3rd.Text <> "" And ItemName3rd.Text <> "" Then

                        Dim SqlConnetionConversionUpdate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                        Dim commandConversionUpdate As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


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
@CConvItemName)", SqlConnetionConversionUpdate)
                        commandConversionUpdate.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        commandConversionUpdate.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text
                        commandConversionUpdate.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text

                        If (SqlConnetionConversionUpdate.State = ConnectionState.Open) Then
                            SqlConnetionConversionUpdate.Close()
                        End If
                        SqlConnetionConversionUpdate.Open()
                        If commandConversionUpdate.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnetionConversionUpdate.Close()
                    End If
                    ' The 4th level is written under the same condition. A filled 4th unit name
                    ' also made its rates the item's stored rates above.
                    If ItemCodeTxt.Text <> "" And UnitName4th.Text <> "" And Qty4th.Text <> "" And ConvUnit4th.Text <> "" And Cost4th.Text <> "" And RetailAmt4th.Text <> "" And WholeSale4th.Text <> "" And MRPPrice4th.Text <> "" And Barcode4th.Text <> "" And ItemName4th.Text <> "" Then

                        Dim SqlConnetionConversionUpdate As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                        Dim commandConversionUpdate As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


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
@CConvItemName)", SqlConnetionConversionUpdate)
                        commandConversionUpdate.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                        commandConversionUpdate.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text
                        commandConversionUpdate.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text

                        If (SqlConnetionConversionUpdate.State = ConnectionState.Open) Then
                            SqlConnetionConversionUpdate.Close()
                        End If
                        SqlConnetionConversionUpdate.Open()
                        If commandConversionUpdate.ExecuteNonQuery = 1 Then

                        Else
                            MsgBox("Error")
                        End If
                        SqlConnetionConversionUpdate.Close()
                    End If

                End If


                Finally
                ' Finally runs even when a database call throws, so the cursor and buttons are
                ' always restored. With no Catch, the exception still leaves the handler, and the
                ' counter, refresh and reset steps below are skipped.
                SqlConnection5.Dispose()
                Cursor = Cursors.Default
                SaveBtn2.Enabled = True
                saveandnew.Enabled = True
                End Try

                ' When automatic item codes are on, the starting number moves up by one for the
                ' next item and is saved to the serials table.
                If ItemCodeStatusTextBox.Text = "Enable" Then
                    ' Val drops leading zeros before adding, so "00012" becomes 12 plus 1 and is
                    ' written back as "13".
                    ItemCodeStartingTextBox.Text = Val(ItemCodeStartingTextBox.Text) + 1
                    ' Validate commits the pending edit in the focused control. EndEdit pushes the
                    ' bound values into the dataset, and Update writes the changed serial row to
                    ' the database.
                    Validate()
                    SerialsTBLBindingSource.EndEdit()
                    SerialsTBLTableAdapter.Update(DordaFenDBDataSet)
                End If
                ' The barcode counter is advanced and saved the same way, with its own Update
                ' call. When both counters are on, the serial row is written twice.
                If BarcodeStatusTextBox.Text = "Enable" Then
                    BarcodeStaringTextBox.Text = Val(BarcodeStaringTextBox.Text) + 1
                    Validate()
                    SerialsTBLBindingSource.EndEdit()
                    SerialsTBLTableAdapter.Update(DordaFenDBDataSet)
                End If
                ' Only forms that are visible are refilled, so their item lists include the new
                ' item. Each table adapter is pointed at Form1's connection text before the fill.
                If MainTransaction2.Visible = True Then
                    MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    MainTransaction2.ItemHeadTblTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.ItemHeadTbl)
                End If
                If ProductListFrm.Visible = True Then
                    ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)
                End If

                ' The controls are copied into an array before Controls.Clear, because clearing
                ' only detaches them. Each one is then disposed, and InitializeComponent builds a
                ' fresh set with designer defaults. The array size is Count minus one because VB
                ' array bounds are upper indexes.
                Dim oldControls(Controls.Count - 1) As Control
                Controls.CopyTo(oldControls, 0)
                Controls.Clear()
                For Each oldControl As Control In oldControls
                    oldControl.Dispose()
                Next
                InitializeComponent()
                ' The form's load logic reruns on the new controls. e is passed for both
                ' arguments.
                NewItemFrm_Load(e, e)
                ' The recreated rectangle shape is stretched to cover the whole form, starting at
                ' its top-left corner.
                RectangleShape2.Width = Width
                RectangleShape2.Height = Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0
            End If
        End If
    End Sub
End Class
End Namespace
