' Saves a new item from the quick-item form in a single click handler. The handler first
' overwrites some fields with fixed values, cleans the item code and checks the form, and any
' failed check returns before the database is touched. It then rejects an item code or barcode
' already on file and inserts the item row. Depending on the item, it adds a ledger row (FIXED
' ASSET or CONSUMABLES mode) and up to four unit conversion rows (Unit Conversion unit). Each
' write opens its own connection and commits on its own, so rows written earlier stay saved if a
' later step fails. Finally it advances the enabled serial counters, refreshes the product list
' and transaction forms if they are open, clears the fields and closes the form.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles SaveBtn2 clicks, and the order of steps matters. Fields are forced to defaults, then
    ''' cleaned and checked, and only after every check passes are the cursor and both save buttons
    ''' locked for the writes. A failed check shows a message and keeps the form open with the
    ''' user's input. The values written at the top of the method stay in place even then.
    ''' </summary>
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' The other-language name and the item code are not read from their own boxes: they are
        ' copied from the item name and the barcode, replacing whatever was typed there. Example:
        ' barcode 8901234 gives item code 8901234, which the special-character step below may
        ' still shorten.
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text

        ' Manufacturer, rack, batch/expiry status and due title get fixed values on every save, so
        ' the completeness check further down finds them filled.
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"


        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"

        ' For a converted item, the base cost is the bigger unit's cost spread over its quantity.
        ' Example: a bigger unit costing 120 that holds 12 gives 10. Val reads only a leading
        ' number and yields 0 for an empty or non-numeric box. The item insert takes a converted
        ' item's rates from the level fields instead, so this value only fills the form's cost
        ' box.
        If UnitCmb.Text = "Unit Conversion" Then
            CostRateTxt.Text = Val(CostBigger.Text) / Val(QtyBigger.Text)
        End If


        ' Unit Conversion is refused together with the FINISHED GOODS or GROUP ITEMS modes. Both
        ' checks come before any database access, so nothing is written when either one stops the
        ' save.
        If ItemModeCmb.Text = "FINISHED GOODS" And UnitCmb.Text = "Unit Conversion" Then
            MsgBox("Error, FINISHED GOODS and Unit Conversion will not connet at the same time")
            Exit Sub
        End If
        If ItemModeCmb.Text = "GROUP ITEMS" And UnitCmb.Text = "Unit Conversion" Then
            MsgBox("Error, GROUP ITEMS and Unit Conversion will not connet at the same time")
            Exit Sub
        End If

        ' With min/max pricing enabled, both limits must be non-zero. Val turns an empty box into
        ' 0, so leaving either limit empty stops the save here. With any other status the limits
        ' are saved as given, including 0.
        If MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0) Then
            MsgBox("Please Enter Minium Rate Or Maximum Rate")
            Exit Sub
        End If

        'newly added
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
            ' When the setting box reads Reject Special Characters, each character of the item
            ' code that appears in the list below is turned into a space, and then every space is
            ' removed. Example: AB-12/X becomes AB 12 X and then AB12X. Spaces the user typed go
            ' too, so the item code can never reach the end-space check below with a space.
            Dim sSource As String
            Dim sInvalidChars As String
            Dim iPos As Integer

            sSource = ItemCodeTxt.Text
            ' Underscore and hyphen are both in the list, so codes such as A_1 or A-1 lose them
            ' and become A1.
            sInvalidChars = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"

            ' Mid$ positions are 1-based. InStr returns the character's position in the list, or
            ' 0, and any non-zero result counts as True. Assigning through Mid$ swaps one
            ' character in place without changing the string's length, so iPos stays aligned with
            ' the string up to Len(sSource).
            For iPos = 1 To Len(sSource)
                If InStr(sInvalidChars, Mid$(sSource, iPos, 1)) Then
                    Mid$(sSource, iPos, 1) = " "
                End If
            Next iPos

            ItemCodeTxt.Text = sSource

            ' The spaces are removed after the copy back. A code made only of listed characters
            ' therefore ends up empty, and the completeness check below then rejects it.
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If


        'TO SHOW STARTING LETTERS OF ITEM NAME
        Dim letterSTxtNm As String
        ' The blocks below take the first and last character of the name, the other-language name,
        ' the item code and the barcode. Left and Right return an empty string for an empty box,
        ' and that never equals a space, so empty fields pass this step and are caught by the
        ' completeness check instead.
        Dim n1 As String = ItemNameTxt.Text
        letterSTxtNm = Microsoft.VisualBasic.Left(n1, 1)

        Dim letterETxtNm As String
        Dim n2 As String = ItemNameTxt.Text
        letterETxtNm = Microsoft.VisualBasic.Right(n2, 1)

        Dim letterSDefLangTxtNm As String
        Dim n3 As String = ItemNameDefLangTxt.Text
        letterSDefLangTxtNm = Microsoft.VisualBasic.Left(n3, 1)

        Dim letterEDefLangTxtNm As String
        Dim n4 As String = ItemNameDefLangTxt.Text
        letterEDefLangTxtNm = Microsoft.VisualBasic.Right(n4, 1)

        Dim letterSItemCodTxtNm As String
        Dim n5 As String = ItemCodeTxt.Text
        letterSItemCodTxtNm = Microsoft.VisualBasic.Left(n5, 1)

        Dim letterEItemCodTxtNm As String
        Dim n6 As String = ItemCodeTxt.Text
        letterEItemCodTxtNm = Microsoft.VisualBasic.Right(n6, 1)


        Dim letterSBarcodeTxtNm As String
        Dim n7 As String = BarCodeTxt.Text
        letterSBarcodeTxtNm = Microsoft.VisualBasic.Left(n7, 1)

        Dim letterEBarcodeTxtNm As String
        Dim n8 As String = BarCodeTxt.Text
        letterEBarcodeTxtNm = Microsoft.VisualBasic.Right(n8, 1)


        ' Any of the four fields starting or ending with a space stops the save. Example: ' Rice'
        ' or 'Rice ' fails, while 'Basmati Rice' passes because only the ends are tested. The
        ' other-language name and the item code were copied from the name and the barcode, so in
        ' effect this tests those two fields.
        If letterSTxtNm = " " Or letterETxtNm = " " Or letterSDefLangTxtNm = " " Or letterEDefLangTxtNm = " " Or letterSItemCodTxtNm = " " Or letterEItemCodTxtNm = " " Or letterSBarcodeTxtNm = " " Or letterEBarcodeTxtNm = " " Then
            ' The error form is shown non-modally and kept on top of other windows, and the method
            ' returns without writing anything.
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Return
        End If

        ' Empty numeric boxes are filled with 0 before the completeness check, so these fields can
        ' never make it fail. Only the text and combo fields can.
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
        ' An empty reminder-days box turns the reminder off: the day count becomes 0 and the check
        ' box is cleared, so the next block writes Disabled.
        If SrvReminderTxt.Text = "" Then
            SrvReminderTxt.Text = "0"
            SrvRemindercmb.Text = "Disabled"
            ReminderChk.Checked = False
        End If

        ' The saved reminder status is set only by the check box and overrides whatever the status
        ' combo held. The day count is saved as typed even when the reminder is disabled.
        If ReminderChk.Checked Then
            SrvRemindercmb.Text = "Enabled"
        Else
            SrvRemindercmb.Text = "Disabled"
        End If


        'Checking Compleated
        If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" _
            Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" _
            Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
            ' In VB, Or evaluates every operand, and each operand here is a plain text comparison.
            ' Among these fields, the item name, barcode, item mode, unit, category and tax class
            ' are the ones no earlier step fills. An item code emptied by the special-character
            ' step also lands here.
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If

        ' SaveLastValue_Click runs once the form checks pass but before the duplicate lookups. It
        ' has therefore already run when a duplicate code or barcode later stops the save.
        SaveLastValue_Click(sender, e)


        ' The duplicate lookups take their connection string from Form1, while the item and
        ' conversion inserts build theirs from MdiMainFrm. con2 and cmd2 live outside this method
        ' and persist between clicks, so a connection left open is closed before it is reopened.
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        ' CreateCommand gives a fresh command on each click, so adding @ItemCode never collides
        ' with a parameter from an earlier click. The select runs once through ExecuteNonQuery,
        ' whose result is discarded, and again through the reader that supplies the match.
        cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
        cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
        cmd2.ExecuteNonQuery()
        Dim CODE As String
        Dim dr2 As SqlDataReader = cmd2.ExecuteReader
        If dr2.Read() Then
            CODE = dr2.Item(0).ToString
        End If

        con2.Close()
        ' CODE stays Nothing when no row matched. VB string equality treats Nothing as an empty
        ' string, and the item code is known to be non-empty here, so only a real match stops the
        ' save.
        If ItemCodeTxt.Text = CODE Then
            MsgBox("Item Code already exist")
            Exit Sub


        End If


        'Code to check for Duplicate Barcode Item Head
        con3.ConnectionString = Form1.DTConText.Text
        If con3.State = ConnectionState.Open Then con3.Close()
        con3.Open()
        cmd3 = con3.CreateCommand
        cmd3.CommandType = CommandType.Text
        ' The barcode must be unused both as an item barcode, checked here, and as a conversion
        ' barcode, checked next. The same rule, with Nothing compared as an empty string, decides
        ' both comparisons.
        cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
        cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        cmd3.ExecuteNonQuery()
        Dim Barcode As String
        Dim dr3 As SqlDataReader = cmd3.ExecuteReader
        If dr3.Read() Then
            Barcode = dr3.Item(0).ToString
        End If

        con3.Close()
        If BarCodeTxt.Text = Barcode Then
            MsgBox("Barcode already exist")
            Exit Sub
        End If




        'Code to check for Duplicate Barcode Unit Conversion Head
        con31.ConnectionString = Form1.DTConText.Text
        If con31.State = ConnectionState.Open Then con31.Close()
        con31.Open()
        cmd31 = con31.CreateCommand
        cmd31.CommandType = CommandType.Text
        ' The main barcode is also compared against ConvBarcode in UnitConvertionHead, so the same
        ' value cannot be on file in both tables when this save goes ahead.
        cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        cmd31.ExecuteNonQuery()
        Dim Barcode1 As String
        Dim dr31 As SqlDataReader = cmd31.ExecuteReader
        If dr31.Read() Then
            Barcode1 = dr31.Item(0).ToString
        End If

        con31.Close()
        If BarCodeTxt.Text = Barcode1 Then
            MsgBox("Barcode Already Exist in Unit Conversions.")
            Exit Sub
        End If

        ' The wait cursor appears and both save buttons are disabled only after every check
        ' passes, which keeps a second click from starting another insert while this one runs.
        ' They are restored in the Catch below on failure, or after the conversion inserts on the
        ' normal path.
        Me.Cursor = Cursors.WaitCursor

        SaveBtn2.Enabled = False
        saveandnew.Enabled = False


        'Code for Insert Item Head data
        Dim con As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
        ' The column list and the values list pair up by position, and each placeholder needs a
        ' matching parameter below. Adding a column means touching all three places in the same
        ' order. Persist Security Info=True is appended to MdiMainFrm's connection string.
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
@IItemRebatePer)", con)

        ' Text fields are sent as VarChar and numeric ones as Money built with Val. A rate typed
        ' as 12abc is therefore saved as 12, and an empty one as 0.
        cmd.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
        cmd.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
        cmd.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
        cmd.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        cmd.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
        cmd.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text
        ' ItemUnitConv is derived, not entered: it is Conversion Enabled exactly when the unit
        ' combo reads Unit Conversion, and Conversion Disabled otherwise.
        If UnitCmb.Text = "Unit Conversion" Then
            cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
        Else
            cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
        End If
        cmd.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
        cmd.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
        cmd.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
        cmd.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text
        cmd.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
        cmd.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)
        cmd.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
        cmd.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
        cmd.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
        cmd.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)
        ' Exactly one set of the four rate parameters is added. Any unit other than Unit
        ' Conversion uses the normal rate boxes. For a converted item, the three MoreConverChk
        ' tests below cover every combination without overlap, so the command never gets a rate
        ' parameter twice or not at all.
        If UnitCmb.Text <> "Unit Conversion" Then
            cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
            cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
            cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
            cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)
        Else
            ' For a converted item, the saved rates come from the last conversion level in use:
            ' the 2nd level when MoreConverChk is unchecked, the 3rd when it is checked and the
            ' 4th unit name is empty, and the 4th when it is checked and the 4th name is filled.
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
        End If
        cmd.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
        cmd.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)
        cmd.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
        ' The batch/expiry column takes ExpiryCmb, which was set to Disabled at the top of the
        ' method.
        cmd.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
        cmd.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
        cmd.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)
        cmd.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
        cmd.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
        ' Reminder status comes from the check-box decision above, and the day count goes in as
        ' text rather than as a number.
        cmd.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
        cmd.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text
        cmd.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
        cmd.Parameters.Add("@IItemCountryOfOrigin", SqlDbType.VarChar).Value = CountryofOrgintxt.Text
        ' Continuation, add-ons, supplier and rebate get the same fixed values on every item
        ' created here.
        cmd.Parameters.Add("@IItemContinuation", SqlDbType.VarChar).Value = "Continue"
        cmd.Parameters.Add("@IItemAddons", SqlDbType.VarChar).Value = "Disable"
        ' The search column joins name, code, barcode and description with single spaces. Example:
        ' Rice, 1001, 1001 and an empty description give Rice 1001 1001 with a trailing space.
        cmd.Parameters.Add("@IItemAnywareSearch", SqlDbType.VarChar).Value = ItemNameTxt.Text + " " + ItemCodeTxt.Text + " " + BarCodeTxt.Text + " " + DescriptionTxt.Text
        cmd.Parameters.Add("@IItemSupplier", SqlDbType.VarChar).Value = "Supplier"
        cmd.Parameters.Add("@IItemRebatePer", SqlDbType.Money).Value = Val(0)

        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        Try
            con.Open()
            ' One affected row means success. Any other count only shows Error, and the method
            ' goes on to the later writes. An exception restores the cursor and both buttons, then
            ' rethrows, and Finally closes the connection in either case.
            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgBox("Error")
            End If
        Catch
            Me.Cursor = Cursors.Default
            SaveBtn2.Enabled = True
            saveandnew.Enabled = True
            Throw
        Finally
            con.Close()
        End Try

        ' Right after the insert, the other-language name is written again with an NVarChar
        ' parameter. The insert sent it as VarChar, which SQL Server stores through a code page,
        ' so characters outside that page survive only through this update. The update matches on
        ' the item code, which was checked as unused before the insert.
        conu.ConnectionString = Form1.DTConText.Text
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

        ' A FIXED ASSET item gets a ledger account named after the item, unless a ledger with
        ' exactly that name already exists. The comparison below treats Nothing as an empty
        ' string, as in the earlier lookups.
        If ItemModeCmb.Text = "FIXED ASSET" Then
            'Code to check for Duplicate Item In LedgerHeadTbl
            con372.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con372.State = ConnectionState.Open Then con372.Close()
            con372.Open()
            cmd372 = con372.CreateCommand
            cmd372.CommandType = CommandType.Text
            ' The match is on ledger name, not on LedgID. An existing ledger with the same name
            ' but a different code still blocks the new ledger row.
            cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
            cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
            cmd372.ExecuteNonQuery()
            Dim Name372 As String
            Dim dr372 As SqlDataReader = cmd372.ExecuteReader
            If dr372.Read() Then
                Name372 = dr372.Item(0).ToString
            End If

            con372.Close()
            ' The Then branch is empty: when a ledger with this name exists, the insert is skipped
            ' without any message.
            If ItemNameTxt.Text = Name372 Then
            Else
                ' The ledger row links back to the item through LedgID, which is set to the item
                ' code. Every other column is a fixed default, and the type, parent group and
                ' dashboard values below make it a debit account under Assets.
                Dim con4 As New SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                Dim cmd4 As New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", con4)
                cmd4.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                cmd4.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                cmd4.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd4.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                cmd4.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                cmd4.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                cmd4.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets"
                cmd4.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets"
                cmd4.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS"
                cmd4.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                cmd4.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                cmd4.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                cmd4.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"

                If con4.State = ConnectionState.Open Then
                    con4.Close()
                End If
                con4.Open()
                ' As with the item insert, a row count other than 1 only shows Error, and
                ' processing continues.
                If cmd4.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con4.Close()
            End If
        End If
        ' CONSUMABLES goes through the same steps as FIXED ASSET and differs only in the ledger
        ' type, parent group and dashboard values. The two mode tests exclude each other, so each
        ' save creates at most one ledger row.
        If ItemModeCmb.Text = "CONSUMABLES" Then
            'Code to check for Duplicate Item In LedgerHeadTbl
            con372.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con372.State = ConnectionState.Open Then con372.Close()
            con372.Open()
            cmd372 = con372.CreateCommand
            cmd372.CommandType = CommandType.Text
            cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
            cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
            cmd372.ExecuteNonQuery()
            Dim Name372 As String
            Dim dr372 As SqlDataReader = cmd372.ExecuteReader
            If dr372.Read() Then
                Name372 = dr372.Item(0).ToString
            End If

            con372.Close()
            If ItemNameTxt.Text = Name372 Then
            Else
                Dim con4 As New SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                Dim cmd4 As New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", con4)
                cmd4.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                cmd4.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                cmd4.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd4.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                cmd4.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                cmd4.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                cmd4.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                ' Consumable items are booked as Expenses under Indirect Expenses with dashboard
                ' value NONE, instead of under Assets.
                cmd4.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses"
                cmd4.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                cmd4.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE"
                cmd4.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                cmd4.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                cmd4.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                cmd4.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                cmd4.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"

                If con4.State = ConnectionState.Open Then
                    con4.Close()
                End If
                con4.Open()
                If cmd4.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con4.Close()
            End If

        End If

        ' Up to four conversion rows are written, one per level. Each row needs the item code and
        ' all nine of its level boxes to be non-empty. A level with any empty box is skipped
        ' silently, and later levels are still tried. Example: if the 3rd level lacks a barcode,
        ' the bigger, 2nd and 4th rows can still be written.
        If UnitCmb.Text = "Unit Conversion" Then
            'Code for Insert Unit Conversion Head1 
            If ItemCodeTxt.Text <> "" And UnitNameBigger.Text <> "" And QtyBigger.Text <> "" And ConvUnitBigger.Text <> "" And CostBigger.Text <> "" And RetailAmtBigger.Text <> "" And WholeSaleBigger.Text <> "" And MRPPriceBigger.Text <> "" And BarcodeBigger.Text <> "" And ItemNameBigger.Text <> "" Then
                ' Each level opens its own new connection built from MdiMainFrm's connection
                ' string. Quantities and prices are sent as VarChar text exactly as typed, not
                ' passed through Val as in the item insert.
                Dim con6 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                Dim cmd6 As New SqlCommand("insert into UnitConvertionHead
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
@CConvItemName)", con6)

                cmd6.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd6.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text
                ' The quantity goes into ConvtedUnit and the conversion unit text into
                ' ConvUnitOfMessure. The percentage boxes, such as RetailPerBigger, are not
                ' written to this table.
                cmd6.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text
                cmd6.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text
                cmd6.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text
                cmd6.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text
                cmd6.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text
                cmd6.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text
                cmd6.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text
                cmd6.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text

                If con6.State = ConnectionState.Open Then
                    con6.Close()
                End If
                con6.Open()
                If cmd6.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con6.Close()
            End If


            'Code for Insert Unit Conversion Head2 
            If ItemCodeTxt.Text <> "" And UnitName2nd.Text <> "" And Qty2nd.Text <> "" And ConvUnit2nd.Text <> "" And Cost2nd.Text <> "" And RetailAmt2nd.Text <> "" And WholeSale2nd.Text <> "" And MRPPrice2nd.Text <> "" And Barcode2nd.Text <> "" And ItemName2nd.Text <> "" Then
                ' The 2nd-level row has the same shape as the first, with the same nine-box
                ' condition and the same item code.
                Dim con7 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                Dim cmd7 As New SqlCommand("insert into UnitConvertionHead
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
@CConvItemName)", con7)

                cmd7.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd7.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text
                cmd7.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text
                cmd7.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text
                cmd7.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text
                cmd7.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text
                cmd7.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text
                cmd7.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text
                cmd7.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text
                cmd7.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text

                If con7.State = ConnectionState.Open Then
                    con7.Close()
                End If
                con7.Open()
                If cmd7.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con7.Close()
            End If


            'Code for Insert Unit Conversion Head3 
            If ItemCodeTxt.Text <> "" And UnitName3rd.Text <> "" And Qty3rd.Text <> "" And ConvUnit3rd.Text <> "" And Cost3rd.Text <> "" And RetailAmt3rd.Text <> "" And WholeSale3rd.Text <> "" And MRPPrice3rd.Text <> "" And Barcode3rd.Text <> "" And ItemName3rd.Text <> "" Then
                ' The 3rd-level row is inserted on its own condition, independent of the rate
                ' choice made for the item row above.
                Dim con8 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                Dim cmd8 As New SqlCommand("insert into UnitConvertionHead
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
@CConvItemName)", con8)

                cmd8.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd8.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text
                cmd8.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text
                cmd8.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text
                cmd8.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text
                cmd8.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text
                cmd8.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text
                cmd8.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text
                cmd8.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text
                cmd8.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text

                If con8.State = ConnectionState.Open Then
                    con8.Close()
                End If
                con8.Open()
                If cmd8.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con8.Close()
            End If


            'Code for Insert Unit Conversion Head4 
            If ItemCodeTxt.Text <> "" And UnitName4th.Text <> "" And Qty4th.Text <> "" And ConvUnit4th.Text <> "" And Cost4th.Text <> "" And RetailAmt4th.Text <> "" And WholeSale4th.Text <> "" And MRPPrice4th.Text <> "" And Barcode4th.Text <> "" And ItemName4th.Text <> "" Then
                ' The 4th-level row is written whenever its boxes are filled, even with
                ' MoreConverChk unchecked. The item row's rates still follow the check box as
                ' chosen above.
                Dim con9 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                Dim cmd9 As New SqlCommand("insert into UnitConvertionHead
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
@CConvItemName)", con9)

                cmd9.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                cmd9.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text
                cmd9.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text
                cmd9.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text
                cmd9.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text
                cmd9.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text
                cmd9.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text
                cmd9.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text
                cmd9.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text
                cmd9.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text

                If con9.State = ConnectionState.Open Then
                    con9.Close()
                End If
                con9.Open()
                If cmd9.ExecuteNonQuery = 1 Then
                Else
                    MsgBox("Error")
                End If
                con9.Close()
            End If
        End If

        ' On the normal path, the cursor and both buttons are restored only here, after every
        ' write has finished.
        Me.Cursor = Cursors.Default

        SaveBtn2.Enabled = True
        saveandnew.Enabled = True

        ' When automatic item codes are enabled, the starting number is raised by one and saved
        ' back to the bound SerialsTBL row. Example: 1005 becomes 1006, and an empty or
        ' non-numeric box counts as 0 and becomes 1. Validate and EndEdit push the box's value
        ' into the bound row before Update sends the DataSet's changes to the database.
        If ItemCodeStatusTextBox.Text = "Enable" Then
            ItemCodeStartingTextBox.Text = Val(ItemCodeStartingTextBox.Text) + 1

            Validate()
            SerialsTBLBindingSource.EndEdit()
            SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' The barcode counter is raised and saved the same way, independently of the item code
        ' counter. When both settings are enabled, Update is called twice.
        If BarcodeStatusTextBox.Text = "Enable" Then
            BarcodeStaringTextBox.Text = Val(BarcodeStaringTextBox.Text) + 1

            Validate()
            SerialsTBLBindingSource.EndEdit()
            SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)

        End If

        ' Open product-list grids are refilled so the new item and conversion rows appear. Each
        ' adapter's connection string is reset first: Form1's string for items and MdiMainFrm's
        ' string for conversions.
        If ProductListFrm.Visible = True Then
            ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)

            ProductListFrm.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ProductListFrm.UnitConvertionHeadTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.UnitConvertionHead)
        End If

        ' When the transaction screen is open, its item and conversion tables are refilled the
        ' same way before the new item is handed to it.
        If MainTransaction2.Visible = True Then


            MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            MainTransaction2.ItemHeadTblTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.ItemHeadTbl)

            MainTransaction2.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            MainTransaction2.UnitConvertionHeadTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.UnitConvertionHead)
            ' A plain item goes straight into the transaction. The search switches to item-code
            ' mode with the new code, AddClick is called, and the search mode is then restored
            ' from SearchModeTxt. This form's fields are cleared here before closing.
            If UnitCmb.Text <> "Unit Conversion" Then
                MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
                MainTransaction2.SearchText2.Text = ItemCodeTxt.Text
                ' AddClick runs while SearchText2 still holds the new code; the search text is
                ' emptied only after it returns.
                MainTransaction2.AddClick()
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



                MainTransaction2.ItemSearchModeComboBox.Text = SearchModeTxt.Text
                MainTransaction2.SearchText2.Text = ""

                MainTransaction2.TransactionsTBLDataGridView.Focus()
                ' Focus moves to the transaction grid, with the current cell set to column index
                ' 28 of the current row. This needs a current row: CurrentRow is Nothing when the
                ' grid has none, and reading Cells from it then throws.
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                ' Me.Close does not leave this method. Execution continues past the If blocks into
                ' the clearing section below, which clears the fields again and calls Close a
                ' second time.
                Me.Close()
            Else
                ' A converted item is not added automatically. The transaction search box is
                ' loaded with the name, code, barcode or other-language name, according to the
                ' transaction's current search mode, and focus goes to its item grid. Any other
                ' search mode leaves the search text unchanged.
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
                MainTransaction2.ItemHeadTblDataGridView.Focus()
                Me.Close()
            End If
        End If

        'code for cleareing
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

        ' All four conversion levels are cleared as well, including the percentage boxes, so no
        ' value from this item is left in the form.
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

        ' Every save that gets this far ends by closing the quick-item form.
        Me.Close()

    End Sub


End Class
End Namespace
