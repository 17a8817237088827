' Saves a new property record from this form into ItemHeadTbl, after a chain of checks that can
' each stop the save with a message. The save handler checks the min/max rates, strips special
' characters from the item code when that mode is set, rejects leading or trailing spaces, fills
' defaults for optional fields and requires the rest. It then queries the database for an existing
' item code, item barcode and unit-conversion barcode, and only when all three are free does it
' insert the item. For two item modes it also adds a ledger row named after the item when no
' ledger of that name exists. Afterwards it advances the item code and barcode serial counters,
' reloads any open product list or transaction form, and closes the form.
Imports System.Data.SqlClient
Imports com.google.zxing

Imports QRCoder
Partial Public Class NewProperty
    Inherits Form

    ''' <summary>
    ''' Each check runs in a fixed order, and a failing check shows a message and skips everything
    ''' after it. Rows are written only once every check has passed: first the item, then an
    ''' optional ledger, then the serial counters.
    ''' </summary>
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        '//Item mode combo selection
        ItemModeCmb.Text = "PROPERTY"
        ' These hold only the first and last character of each field. A whole value is never
        ' compared for spaces here, only its two ends.
        Dim itemNameFirst, itemNameLast, itemNameB, itemNameA As String
        '//Min Max Status
        If (MinMaxStatusCmb.Text = "Enabled") And ((Val(MaxRateTxt.Text) = 0) Or (Val(MinRateTxt.Text) = 0)) Then
            MsgBox("Please Enter Minium Rate Or Maximum Rate")
            Exit Sub
        End If
        '//---------------------------------------------------INITIAL SPACE CHECK---------------------------------------------// 
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
' This runs only when the companion text box holds exactly "Reject Special Characters". In any
' other state the item code is saved as typed.
Acode1:     Dim sStr As String = ItemCodeTxt.Text
            ' These are the characters to strip. Any character of the code found in this set is
            ' blanked out by the loop below.
            Dim sChars As String = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            Dim i1 As Integer
            ' Mid is 1-based, so the loop walks the characters 1..Len. InStr returns a nonzero
            ' position when the character is in the set, which VB treats as True. The Mid
            ' statement then overwrites that one character with a space in place.
            For i1 = 1 To Len(sStr)
                If InStr(sChars, Mid(sStr, i1, 1)) Then Mid(sStr, i1, 1) = " "
            Next i1

            ' Writing back and then removing every space turns, for example, "AB-12.x" into "AB 12
            ' x" and then "AB12x". Spaces the user typed go too, so in this mode the item code can
            ' never fail the edge-space check below.
            ItemCodeTxt.Text = sStr
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If
        itemNameA = ItemNameTxt.Text
        ' Left and Right return "" for an empty box. An empty field therefore passes the space
        ' check and is caught later by the required-field test instead.
        itemNameFirst = Microsoft.VisualBasic.Left(itemNameA, 1)
        itemNameB = ItemNameTxt.Text
        itemNameLast = Microsoft.VisualBasic.Right(itemNameB, 1)
        '//---------------------------------------------END LEFT RIGHT SPACE CHECK--------------------------------------------//
        Dim defLangA, defLangFirst, defLangB, defLangLast As String
        ' The default-language name gets the same first/last character capture, so that all four
        ' keyed fields go through one combined test.
        defLangA = ItemNameDefLangTxt.Text
        defLangFirst = Microsoft.VisualBasic.Left(defLangA, 1)
        defLangB = ItemNameDefLangTxt.Text
        defLangLast = Microsoft.VisualBasic.Right(defLangB, 1)
        Dim codeFirst, codeA, codeB, codeLast As String
        ' The code is read after any special-character stripping above. The captured ends
        ' therefore reflect the value that will actually be saved.
        codeA = ItemCodeTxt.Text
        codeFirst = Microsoft.VisualBasic.Left(codeA, 1)
        codeB = ItemCodeTxt.Text
        codeLast = Microsoft.VisualBasic.Right(codeB, 1)
        Dim barcodeFirst, barcodeLast, barcodeA, barcodeB As String
        ' The barcode is captured the same way. No stripping is applied to it, so a typed edge
        ' space is still caught.
        barcodeA = BarCodeTxt.Text
        barcodeFirst = Microsoft.VisualBasic.Left(barcodeA, 1)
        barcodeB = BarCodeTxt.Text
        barcodeLast = Microsoft.VisualBasic.Right(barcodeB, 1)
        ' Only the space character is tested; other whitespace at the edges is not. For example,
        ' "Flat 3 " ends in " " and opens the error dialog, and no save takes place.
        If (itemNameFirst = " ") Or (itemNameLast = " ") Or (defLangFirst = " ") Or (defLangLast = " ") Or (codeFirst = " ") Or (codeLast = " ") Or (barcodeFirst = " ") Or (barcodeLast = " ") Then
            ErrorUnwantedSpaces.ShowDialog()
            '//---------------------------------------------------END INITIAL SPACE CHECK---------------------------------------------//
            '//---------------------------------------------------NULL CHECK FOR NON COMPULSORY FIELD--------------------------------------//
        Else
' Optional numeric boxes default to "0" before the required-field test runs. Those boxes therefore
' can never be the reason for the "Fill" message, and Val later reads them as 0.
NullCheck:  If CostRateTxt.Text = "" Then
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
            ' A blank expiry setting becomes "Disabled". That value is saved as ItemBatchStatus.
            If ExpiryCmb.Text = "" Then
                ExpiryCmb.Text = "Disabled"
            End If
            ' A blank reminder-day count forces the reminder off: the days become "0" and the
            ' checkbox is cleared.
            If SrvReminderTxt.Text = "" Then
                SrvReminderTxt.Text = "0"
                SrvRemindercmb.Text = "Disabled"
                ReminderChk.Checked = False
            End If
            If ReminderChk.Checked Then
                SrvRemindercmb.Text = "Enabled"
            Else
                SrvRemindercmb.Text = "Disabled"
            End If
            '//---------------------------------------------------END NULL CHECK FOR NON COMPULSORY FIELD--------------------------------------//
            If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
                ' IF ANY ONE OF THE CONDITON GET TRUE THEN GIVE USER A WARNING "FILL COMPLEATELY" WHERE THE CODE ENDS HERE--->SEE CODE BEOW(dEcision sTruCTUre))
                MsgBox("Please Fill Compleatly")
                'HERE WE ARE CHECKING WHETHER IF ANY OF THESE BOXES ARE EMPTY
            Else
                ' This handler runs before the duplicate checks. It therefore executes even when
                ' the save is later refused for a duplicate code or barcode.
                SaveLastValue_Click(sender, e)
                '//---------------------------------------------------------Item Code CHECK-----------------------------------------------------//
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
                cmd2.Parameters.AddWithValue("@ItemCode", ItemCodeTxt.Text)
                cmd2.ExecuteNonQuery()
                ' dbone is set only when a row matches. When none matches, it stays Nothing, which
                ' StrComp treats as an empty string.
                Dim dr2 As SqlDataReader = cmd2.ExecuteReader()
                Dim dbone As String
                If dr2.Read() Then
                    dbone = dr2(0).ToString()
                End If
                con2.Close()
                ' CompareMethod.Text is case-insensitive, so "ab12" against a stored "AB12" counts
                ' as a duplicate. A missing row gives Nothing, and since the code was required to
                ' be non-empty above, that never compares equal.
                If StrComp(ItemCodeTxt.Text, dbone, CompareMethod.Text) = 0 Then
                    MsgBox("Item Code already exist")
                Else
                    '//---------------------------------------------------------END Item Code CHECK-----------------------------------------------------//
                    '//---------------------------------------------------------Barcode CHECK-----------------------------------------------------//
                    con3.ConnectionString = Form1.DTConText.Text
                    If con3.State = ConnectionState.Open Then con3.Close()
                    con3.Open()
                    cmd3 = con3.CreateCommand
                    cmd3.CommandType = CommandType.Text
                    ' The barcode must be free in ItemHeadTbl first. The unit-conversion table is
                    ' checked after it.
                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                    cmd3.Parameters.AddWithValue("@ItemBarcode", BarCodeTxt.Text)
                    cmd3.ExecuteNonQuery()
                    Dim dr3 As SqlDataReader = cmd3.ExecuteReader()
                    Dim dbtwo As String
                    If dr3.Read() Then
                        dbtwo = dr3(0).ToString()
                    End If
                    con3.Close()
                    ' This uses the same case-insensitive comparison as the item code check. An
                    ' unmatched query leaves dbtwo as Nothing and lets the save continue.
                    If StrComp(BarCodeTxt.Text, dbtwo, CompareMethod.Text) = 0 Then
                        MsgBox("Barcode already exist")
                    Else
                        '//---------------------------------------------------------END Barcode CHECK-----------------------------------------------------//
                        Dim dbtwo1 As String
                        con31.ConnectionString = Form1.DTConText.Text
                        If con31.State = ConnectionState.Open Then con31.Close()
                        con31.Open()
                        cmd31 = con31.CreateCommand
                        cmd31.CommandType = CommandType.Text
                        ' A new item barcode must also not collide with any ConvBarcode in
                        ' UnitConvertionHead. Otherwise one scanned code could resolve to two
                        ' records.
                        cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
                        cmd31.Parameters.AddWithValue("@ConvBarcode", BarCodeTxt.Text)
                        cmd31.ExecuteNonQuery()
                        Dim dr31 As SqlDataReader = cmd31.ExecuteReader()
                        If dr31.Read() Then
                            dbtwo1 = dr31(0).ToString()
                        End If
                        con31.Close()
                        If StrComp(BarCodeTxt.Text, dbtwo1, CompareMethod.Text) = 0 Then
                            MsgBox("Barcode Already Exist in Unit Conversions.")
                            ' This branch leaves the handler outright, while the two earlier
                            ' duplicate branches end by falling through to End Sub. The outcome is
                            ' the same: nothing is written.
                            Exit Sub
                        Else
                            ' The buttons are disabled and a wait cursor is shown while the insert
                            ' runs. The Catch block and the success path both restore them.
                            Me.Cursor = Cursors.WaitCursor
                            SaveBtn2.Enabled = False
                            saveandnew.Enabled = False
                            '//ITEM CREATION ENTRY
                            Dim con As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True") 'YOUR SQLCONNECTION FROM YOUR SERVER BROWSER
                            ' The item insert connects with MdiMainFrm.DTConText plus Persist
                            ' Security Info. Every other query in this handler uses
                            ' Form1.DTConText.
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
PropertyAvailability,
PropertyPayScheme)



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
@IPropertyAvailability,
@IPropertyPayScheme)", con)
                            ' The parameter names match the VALUES list one to one. Text fields go
                            ' in as VarChar exactly as typed, after the trimming and defaulting
                            ' above.
                            cmd.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                            cmd.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
                            cmd.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                            cmd.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
                            cmd.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
                            cmd.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text
                            ' ItemUnitConv is derived rather than typed. Only the exact unit text
                            ' "Unit Conversion" stores "Conversion Enabled"; every other unit
                            ' stores "Conversion Disabled".
                            If UnitCmb.Text = "Unit Conversion" Then
                                cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
                            Else
                                cmd.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
                            End If
                            cmd.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
                            cmd.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
                            cmd.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
                            cmd.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text
                            ' Val parses leading digits and stops at the first character it cannot
                            ' read. For example, "12.5%" gives 12.5 and "abc" gives 0, so a
                            ' malformed rate is stored as a number instead of raising an error.
                            cmd.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
                            cmd.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)
                            cmd.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
                            cmd.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
                            cmd.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
                            cmd.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)
                            cmd.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
                            cmd.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
                            cmd.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
                            cmd.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)
                            cmd.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
                            cmd.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)
                            cmd.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
                            cmd.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
                            cmd.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
                            cmd.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)
                            cmd.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
                            cmd.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
                            cmd.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
                            ' The reminder days are sent as text, not through Val. The value is
                            ' exactly what the box holds, or "0" when it was blank.
                            cmd.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text
                            cmd.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
                            ' Every new property starts with availability "Vacant". No field on
                            ' the form sets this value.
                            cmd.Parameters.Add("@IPropertyAvailability", SqlDbType.VarChar).Value = "Vacant"
                            cmd.Parameters.Add("@IPropertyPayScheme", SqlDbType.VarChar).Value = payschemecombo.Text

                            If con.State = ConnectionState.Open Then con.Close()
                            Try
                                con.Open()
                                ' ExecuteNonQuery returns the number of rows affected, and one row
                                ' is expected. Any other count only shows "Error"; the ledger and
                                ' serial steps still run.
                                Dim i1 As Integer = cmd.ExecuteNonQuery
                                If i1 = 1 Then
                                Else
                                    MsgBox("Error")
                                End If
                            Catch
                                ' On an exception, the connection is closed and the cursor and
                                ' buttons are restored before rethrowing. Without this, the form
                                ' would stay locked with a wait cursor, while the exception still
                                ' reaches the caller.
                                con.Close()
                                Me.Cursor = Cursors.Default
                                SaveBtn2.Enabled = True
                                saveandnew.Enabled = True
                                Throw
                            End Try
                            con.Close()
                            '//ITEM CREATION ENTRY
                            '//============================================================LEDGER CREATION ENTRY=============================================================================================================
                            '//CHECK IF LEDGER EXIST OR NOT
                            If ItemModeCmb.Text = "FIXED ASSET" Then
                                Dim dbSix As String
                                ' The ledger existence check reuses con372 and cmd372 the same way
                                ' the earlier checks reuse their fields. The connection string is
                                ' reset each time before opening.
                                con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                                If con372.State = ConnectionState.Open Then con372.Close()
                                con372.Open()
                                cmd372 = con372.CreateCommand
                                cmd372.CommandType = CommandType.Text
                                cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
                                cmd372.Parameters.AddWithValue("@LedName", ItemNameTxt.Text)
                                cmd372.ExecuteNonQuery()
                                Dim dr372 As SqlDataReader = cmd372.ExecuteReader()
                                If dr372.Read() Then
                                    ' dbSix keeps the matched ledger name, or stays Nothing when
                                    ' no ledger has this item's name.
                                    dbSix = dr372(0).ToString()
                                End If
                                con372.Close()
                                '//ADD TO LEDGER CREATION WHETHER IT SELECTED IS EXISTING OR NOT EXIST
                                If dbSix <> ItemNameTxt.Text Then
                                    ' Each ledger insert opens its own connection, built from
                                    ' Form1.DTConText.
                                    Dim con55 As New SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                                    Dim cmd55 As New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", con55)
                                    cmd55.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                                    cmd55.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                                    ' The ledger's LedgID is the item code. The ledger name and
                                    ' display name are both the item name.
                                    cmd55.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    ' Fields with no item counterpart are filled with the literal
                                    ' "Nill", or with 0 for the numeric columns.
                                    cmd55.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                                    cmd55.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                                    cmd55.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                                    cmd55.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                                    ' For a fixed-asset item, the ledger is filed as Fixed Assets
                                    ' under Assets, on the FIXED ASSETS dashboard, with a Dr
                                    ' balance side.
                                    cmd55.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets"
                                    cmd55.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets"
                                    cmd55.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS"
                                    cmd55.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                                    cmd55.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                                    cmd55.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                                    cmd55.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"


                                    If con55.State = ConnectionState.Open Then con55.Close()
                                    con55.Open()
                                    Dim i55 As Integer = cmd55.ExecuteNonQuery
                                    ' A count other than one shows "Error", but the handler
                                    ' carries on with the serial updates.
                                    If i55 = 1 Then
                                    Else
                                        MsgBox("Error")
                                    End If
                                    con55.Close()
                                    '//END LEDGER CREATION
                                End If

                            End If
                            ' This block repeats the fixed-asset ledger step for CONSUMABLES. Only
                            ' the type, group and dashboard values differ.
                            If ItemModeCmb.Text = "CONSUMABLES" Then
                                Dim dbSix As String
                                con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                                If con372.State = ConnectionState.Open Then con372.Close()
                                con372.Open()
                                cmd372 = con372.CreateCommand
                                cmd372.CommandType = CommandType.Text
                                cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
                                cmd372.Parameters.AddWithValue("@LedName", ItemNameTxt.Text)
                                cmd372.ExecuteNonQuery()
                                Dim dr372 As SqlDataReader = cmd372.ExecuteReader()
                                If dr372.Read() Then
                                    ' As above, dbSix stays Nothing when no ledger of this name
                                    ' exists, which leads to the insert.
                                    dbSix = dr372(0).ToString()
                                End If
                                con372.Close()
                                '//ADD TO LEDGER CREATION WHETHER IT SELECTED IS EXISTING OR NOT EXIST
                                If dbSix <> ItemNameTxt.Text Then
                                    Dim con55 As New SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                                    Dim cmd55 As New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", con55)
                                    cmd55.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                                    cmd55.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                                    cmd55.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    cmd55.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                                    cmd55.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                                    cmd55.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                                    cmd55.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                                    ' A consumable's ledger is filed as Expenses under Indirect
                                    ' Expenses, on no dashboard, with a Dr balance side.
                                    cmd55.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses"
                                    cmd55.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                                    cmd55.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE"
                                    cmd55.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                                    cmd55.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                                    cmd55.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                                    cmd55.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                                    cmd55.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"


                                    If con55.State = ConnectionState.Open Then con55.Close()
                                    con55.Open()
                                    Dim i55 As Integer = cmd55.ExecuteNonQuery
                                    If i55 = 1 Then
                                    Else
                                        MsgBox("Error")
                                    End If
                                    con55.Close()
                                    '//END LEDGER CREATION
                                End If

                            End If

                            ' This point is reached only after the item insert succeeded without
                            ' an exception. The cursor and buttons are restored here for the rest
                            ' of the method.
                            Me.Cursor = Cursors.Default
                            SaveBtn2.Enabled = True
                            saveandnew.Enabled = True
                            ' When item-code numbering is enabled, the next starting number is
                            ' advanced. For example, "1005" becomes 1006 through Val + 1 and is
                            ' written back as text.
                            If ItemCodeStatusTextBox.Text = "Enable" Then
                                ItemCodeStartingTextBox.Text = Val(ItemCodeStartingTextBox.Text) + 1
                                ' Validate and EndEdit commit the pending edit in the bound text
                                ' box into the dataset. The TableAdapter.Update call then writes
                                ' that dataset change to the serials table; without the commit,
                                ' the new number would not be saved.
                                Validate()
                                SerialsTBLBindingSource.EndEdit()
                                SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                            End If
                            '//---------------------------------------------------------------BARCODE STATUS ENABLED VALUE UPDATE------------------------------------------------------------------// 
                            If BarcodeStatusTextBox.Text = "Enable" Then
                                ' The barcode counter advances the same way. When both counters
                                ' are enabled, Update runs twice, once after each change.
                                BarcodeStaringTextBox.Text = Val(BarcodeStaringTextBox.Text) + 1
                                Validate()
                                SerialsTBLBindingSource.EndEdit()
                                SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                            End If
                            '//---------------------------------------------------------------END BARCODE STATUS ENABLED VALUE UPDATE------------------------------------------------------------------//
                            '//---------------------------------------------------------------PRODUCT LIST FORM RESPONSE FOR ITEM ADDING-------------------------------------------------------------//
                            If ProductListFrm.Visible = True Then
                                ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                                ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)
                            End If
                            '//---------------------------------------------------------------END PRODUCT LIST FORM RESPONSE FOR ITEM ADDING------------------------------------------------------------------// 
                            '//---------------------------------------------------------------MAIN TRANSACTION FORM RESPONSE FOR ITEM ADDING------------------------------------------------------------------// 
                            If MainTransaction2.Visible = True Then
                                MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                                MainTransaction2.ItemHeadTblTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.ItemHeadTbl)
                                ' Only these four mode texts are handled. Any other mode leaves
                                ' SearchText2 as it was.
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
                                ' The form is closed before focus moves to the transaction grid,
                                ' so the grid ends up with focus.
                                Me.Close()
                                MainTransaction2.ItemHeadTblDataGridView.Focus()
                            End If
                            '//---------------------------------------------------------------END MAIN TRANSACTION FORM RESPONSE FOR ITEM ADDING------------------------------------------------------------------// 
                            '//NEW PRODUCT FORM RESPONSE FOR ITEM ADDING
                            Me.Close()


                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
