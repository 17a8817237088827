' Saves a new property item entered on this form, then resets the form for the next entry. The
' save handler runs in a fixed order. It validates the input, fills blank numeric fields with
' defaults and calls SaveLastValue_Click. It checks the item code and barcode against ItemHeadTbl
' and UnitConvertionHead, inserts the item row and may add a ledger account for some item modes.
' It then advances the serial counters in SerialsTBL, refreshes any open item lists and rebuilds
' every control. A failed check exits with a message before the insert, and form-level connections
' and commands are reopened or recreated on each call.
Imports System.Runtime.InteropServices
Imports QRCoder
Imports zxing
Imports System.Data.SqlClient
Imports System.Net.Mail


Partial Public Class NewProperty
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each failing check shows a message and returns without inserting. Checks that come after
    ''' SaveLastValue_Click still leave that call's effect in place. The save buttons are disabled
    ''' only around the insert and are turned back on whether the insert succeeds or throws.
    ''' </summary>
    Private Sub saveandnew_Click(sender As Object, e As EventArgs) Handles saveandnew.Click

        ' The mode is set before validation, so the required-mode check always passes and the item
        ' is stored with this mode.
        ItemModeCmb.Text = "PROPERTY"
        ' strng receives the stored item code when a matching row exists. Otherwise it stays
        ' Nothing, which StrComp treats as an empty string, so it can never equal the non-empty
        ' code checked earlier.
        Dim strng As String
        ' str1 holds the rejected characters, str2 a working copy of the item code, and str3 the
        ' stored barcode found by the lookup below.
        Dim str1, str2, str3, str4 As String
        Dim n As Integer
        Dim pos As Integer

        ' Val returns 0 for text that does not start with a number, so "abc" counts as a missing
        ' rate, while "12abc" counts as 12. Visual Basic And and Or evaluate every operand.
        If MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0) Then
            MsgBox("Please Enter Minium Rate Or Maximum Rate")
            Exit Sub
        End If

        ' Each rejected character is first turned into a space and then all spaces are removed.
        ' For example, "AB-12/X" becomes "AB 12 X" and then "AB12X". Spaces the user typed are
        ' removed too, so in this mode the item code can never fail the leading or trailing space
        ' check below.
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
            str2 = ItemCodeTxt.Text
            str1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            n = Len(str2)
            For pos = 1 To n
                If (InStr(str1, Mid(str2, pos, 1))) <> 0 Then
                    ' The Mid statement replaces one character in place and keeps the string's
                    ' length, so the loop positions up to n stay valid while characters are
                    ' changed.
                    Mid(str2, pos, 1) = " "
                End If
            Next
            ItemCodeTxt.Text = str2
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If

        ' Left and Right of an empty string return an empty string, so blank fields pass this
        ' space check and are caught by the required-field check further down. Only the first and
        ' last character are tested, so interior spaces such as "Flat 2B" are allowed.
        Dim First As String = ItemNameTxt.Text
        Dim FirstchrFirst As String = Microsoft.VisualBasic.Left(First, 1)
        Dim Lastchr As String = ItemNameTxt.Text
        Dim LastchrLast As String = Microsoft.VisualBasic.Right(Lastchr, 1)


        Dim First1 As String = ItemNameDefLangTxt.Text
        Dim FirstchrFirst1 As String = Microsoft.VisualBasic.Left(First1, 1)
        Dim Lastchr1 As String = ItemNameDefLangTxt.Text
        Dim LastchrLast1 As String = Microsoft.VisualBasic.Right(Lastchr1, 1)

        Dim First2 As String = ItemCodeTxt.Text
        Dim FirstchrFirst2 As String = Microsoft.VisualBasic.Left(First2, 1)
        Dim Lastchr2 As String = ItemCodeTxt.Text
        Dim LastchrLast2 As String = Microsoft.VisualBasic.Right(Lastchr2, 1)

        Dim First3 As String = BarCodeTxt.Text
        Dim FirstchrFirst3 As String = Microsoft.VisualBasic.Left(First3, 1)
        Dim Lastchr3 As String = BarCodeTxt.Text
        Dim LastchrLast3 As String = Microsoft.VisualBasic.Right(Lastchr3, 1)

        ' For example, a name typed as " Villa" or a barcode as "1234 " opens the
        ' ErrorUnwantedSpaces dialog modally, and nothing further is checked or saved.
        If FirstchrFirst = " " Or LastchrLast = " " Or FirstchrFirst1 = " " Or LastchrLast1 = " " Or FirstchrFirst2 = " " Or LastchrLast2 = " " Or FirstchrFirst3 = " " Or LastchrLast3 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If
        ' The numeric fields and the expiry status are given defaults before the required-field
        ' check. Leaving them blank therefore never triggers "Please Fill Compleatly"; only the
        ' names, codes and combos can.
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
        ' The expiry status written here is the value later stored as ItemBatchStatus.
        If ExpiryCmb.Text = "" Then
            ExpiryCmb.Text = "Disabled"
        End If
        ' Empty reminder days force the reminder off. Otherwise the check box alone decides the
        ' status stored in SrvRemindercmb.
        If SrvReminderTxt.Text = "" Then
            SrvReminderTxt.Text = "0"
            SrvRemindercmb.Text = "Disabled"
            ReminderChk.Checked = False
        End If
        ' This runs after the blank-days block, so the check box always has the final say. When
        ' the days were blank the box was just cleared, so the status ends as Disabled either way.
        If ReminderChk.Checked = True Then
            SrvRemindercmb.Text = "Enabled"
        Else
            SrvRemindercmb.Text = "Disabled"
        End If
        If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If
        ' This runs before the duplicate checks, so it still takes effect when a duplicate code or
        ' barcode stops the save below.
        Call SaveLastValue_Click(sender, e)
        ' con2 is a form-level connection that may still be open from an earlier call. It is
        ' closed first because opening an already open SqlConnection throws.
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        ' CreateCommand returns a new command with an empty parameter list, so @ItemCode is added
        ' only once per save even though cmd2 is reused across calls.
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        ' A code is rejected if it already exists on any item, and the insert below relies on that
        ' check having passed.
        cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
        cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
        cmd2.ExecuteNonQuery()
        Dim Dr2 As SqlDataReader
        Dr2 = cmd2.ExecuteReader
        If Dr2.Read Then
            Dim I2 As String = Dr2.Item(0).ToString
            strng = I2
        End If
        con2.Close()
        ' CompareMethod.Text makes the comparison case-insensitive, so a typed "ab12" is reported
        ' as a duplicate of a stored "AB12" whenever the query returned that row.
        If StrComp(ItemCodeTxt.Text, strng, CompareMethod.Text) = 0 Then
            MsgBox("Item Code already exist")
            Exit Sub
        End If
        con3.ConnectionString = Form1.DTConText.Text
        If con3.State = ConnectionState.Open Then
            con3.Close()
        End If
        con3.Open()
        cmd3 = con3.CreateCommand
        cmd3.CommandType = CommandType.Text
        ' The barcode lookup follows the same pattern on its own connection, con3, with a fresh
        ' command and a single parameter.
        cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
        cmd3.Parameters.Add("@ItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        cmd3.ExecuteNonQuery()
        Dim Dr3 As SqlDataReader
        Dr3 = cmd3.ExecuteReader
        If Dr3.Read Then
            Dim I3 As String = Dr3.Item(0).ToString
            str3 = I3
        End If
        con3.Close()
        ' The same rule applies as for the item code: str3 stays Nothing when no row is found.
        ' BarCodeTxt was checked for emptiness earlier, so only a real stored barcode can match.
        If StrComp(BarCodeTxt.Text, str3, CompareMethod.Text) = 0 Then
            MsgBox("Barcode already exist")
            Exit Sub
        End If
        Dim strB As String
        con31.ConnectionString = Form1.DTConText.Text
        If con31.State = ConnectionState.Open Then
            con31.Close()
        End If
        con31.Open()
        cmd31 = con31.CreateCommand
        cmd31.CommandType = CommandType.Text
        ' The conversion barcode lookup reads only ConvBarcode and keeps the first matching value
        ' in strB. strB stays Nothing when no conversion uses the barcode.
        cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        ' The barcode is checked against unit conversion barcodes as well as item barcodes, so it
        ' must be unused in both tables.
        cmd31.Parameters.Add("@ConvBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        cmd31.ExecuteNonQuery()
        Dim Dr31 As SqlDataReader
        Dr31 = cmd31.ExecuteReader
        If Dr31.Read Then
            Dim I31 As String = Dr31.Item(0).ToString
            strB = I31
        End If
        con31.Close()
        ' A barcode must also be unused by any unit conversion, so that one scanned code cannot
        ' resolve to both an item and a conversion row.
        If StrComp(BarCodeTxt.Text, strB, CompareMethod.Text) = 0 Then
            MsgBox("Barcode Already Exist in Unit Conversions.")
            Exit Sub
        End If

        ' The wait cursor and disabled buttons stop a second click from starting another insert
        ' while this one runs. Both the Catch block and the code after the ledger step restore
        ' them.
        Me.Cursor = Cursors.WaitCursor
        SaveBtn2.Enabled = False
        saveandnew.Enabled = False

        ' The insert reads its connection text from MdiMainFrm.DTConText, while the duplicate
        ' checks read Form1.DTConText. Both must name the same database for those checks to apply
        ' to the table being written.
        Dim conn As SqlConnection = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        ' Each column lines up with the @I-prefixed parameter of the same name. Adding a column
        ' needs an entry in both lists and a matching Parameters.Add below.
        Dim da = New SqlCommand("insert into ItemHeadTbl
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
@IPropertyPayScheme)", conn)


        ' SqlClient binds parameters by name, so the order of these Add calls does not have to
        ' follow the column order. Every placeholder still needs exactly one Add or the insert
        ' fails.
        da.Parameters.Add("@IItemName", SqlDbType.VarChar).Value = ItemNameTxt.Text
        da.Parameters.Add("@IItemNameOthLang", SqlDbType.VarChar).Value = ItemNameDefLangTxt.Text
        da.Parameters.Add("@IItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
        da.Parameters.Add("@IItemBarcode", SqlDbType.VarChar).Value = BarCodeTxt.Text
        ' ItemModeCmb was set to "PROPERTY" at the start of this handler, so the stored mode comes
        ' from that assignment and not from a user choice.
        da.Parameters.Add("@IItemMode", SqlDbType.VarChar).Value = ItemModeCmb.Text
        da.Parameters.Add("@IItemUnit", SqlDbType.VarChar).Value = UnitCmb.Text

        ' The conversion flag is derived from the unit. Only the unit "Unit Conversion" turns it
        ' on.
        If UnitCmb.Text = "Unit Conversion" Then
            da.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Enabled"
        Else
            da.Parameters.Add("@IItemUnitConv", SqlDbType.VarChar).Value = "Conversion Disabled"
        End If

        da.Parameters.Add("@IItemCategory", SqlDbType.VarChar).Value = CategoryCmb.Text
        da.Parameters.Add("@IItemManufacturer", SqlDbType.VarChar).Value = ManufactCmb.Text
        da.Parameters.Add("@IItemRack", SqlDbType.VarChar).Value = RackCmb.Text
        da.Parameters.Add("@IItemTAXClass", SqlDbType.VarChar).Value = TaxClassCmb.Text
        ' Val parses only the leading number, so blank or non-numeric text gives 0 and "5%" gives
        ' 5. The Double result is converted to the Money column type.
        da.Parameters.Add("@IItemPurchaseVatPer", SqlDbType.Money).Value = Val(PurchaseVATPerTextBox.Text)
        da.Parameters.Add("@IItemSalesVatPer", SqlDbType.Money).Value = Val(SalesVatPerTextBox.Text)
        da.Parameters.Add("@IItemSGSTPer", SqlDbType.Money).Value = Val(SGSTPerTextBox.Text)
        da.Parameters.Add("@IItemCGSTPer", SqlDbType.Money).Value = Val(CGSTPerTextBox.Text)
        da.Parameters.Add("@IItemIGSTPer", SqlDbType.Money).Value = Val(IGSTPerTextBox.Text)
        da.Parameters.Add("@IItemCESSPer", SqlDbType.Money).Value = Val(CessPerTextBox.Text)
        da.Parameters.Add("@IItemCostRate", SqlDbType.Money).Value = Val(CostRateTxt.Text)
        da.Parameters.Add("@IItemSaleRate", SqlDbType.Money).Value = Val(SalesRateTxt.Text)
        da.Parameters.Add("@IItemWholesaleRate", SqlDbType.Money).Value = Val(WholeSaleRateTxt.Text)
        da.Parameters.Add("@IItemMRPRate", SqlDbType.Money).Value = Val(MRPTxt.Text)
        da.Parameters.Add("@IItemReOrderLevel", SqlDbType.Money).Value = Val(ReOrderLevelTxt.Text)
        da.Parameters.Add("@IItemDiscountPer", SqlDbType.Money).Value = Val(DiscountPerTxt.Text)
        da.Parameters.Add("@IItemDescription", SqlDbType.VarChar).Value = DescriptionTxt.Text
        da.Parameters.Add("@IItemBatchStatus", SqlDbType.VarChar).Value = ExpiryCmb.Text
        da.Parameters.Add("@IItemMinRate", SqlDbType.Money).Value = Val(MinRateTxt.Text)
        da.Parameters.Add("@IItemMaxRate", SqlDbType.Money).Value = Val(MaxRateTxt.Text)
        da.Parameters.Add("@IItemMinMaxStatus", SqlDbType.VarChar).Value = MinMaxStatusCmb.Text
        da.Parameters.Add("@IItemSection", SqlDbType.VarChar).Value = SectionCmb.Text
        da.Parameters.Add("@IItemServiceReminder", SqlDbType.VarChar).Value = SrvRemindercmb.Text
        ' The reminder days are stored as typed text rather than through Val. A blank entry has
        ' already been replaced with "0".
        da.Parameters.Add("@IItemServiceRemindDays", SqlDbType.VarChar).Value = SrvReminderTxt.Text
        da.Parameters.Add("@IItemDueTittle", SqlDbType.VarChar).Value = DueTittleCmb.Text
        ' Every new property starts as Vacant. The pay scheme comes from payschemecombo as
        ' entered.
        da.Parameters.Add("@IPropertyAvailability", SqlDbType.VarChar).Value = "Vacant"
        da.Parameters.Add("@IPropertyPayScheme", SqlDbType.VarChar).Value = payschemecombo.Text

        If (conn.State = ConnectionState.Open) Then
            conn.Close()
        End If
        ' When the insert throws, the cursor and buttons are restored and the exception is
        ' rethrown. The ledger step, counter updates and form reset then do not run.
        Try
            conn.Open()

            ' ExecuteNonQuery returns the number of rows the insert affected, which is 1 for a
            ' single successful row.
            Dim i = da.ExecuteNonQuery()

            ' A row count other than 1 only shows a message. The ledger step and the counter advance
            ' below still run.
            If i = 1 Then
            Else
                MsgBox("Error")
            End If
        Catch
            conn.Close()
            Me.Cursor = Cursors.Default
            SaveBtn2.Enabled = True
            saveandnew.Enabled = True
            Throw
        End Try
        conn.Close()

        ' A ledger account is added only when no ledger already uses the item name. The ledger
        ' takes the item name as its name and display name, and the item code as LedgID.
        If ItemModeCmb.Text = "FIXED ASSET" Then
            ' The ledger lookup reuses the form-level con372 and cmd372 with the same
            ' close-then-open and fresh-command pattern as the duplicate checks above.
            con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con372.State = ConnectionState.Open Then
                con372.Close()
            End If
            con372.Open()
            cmd372 = con372.CreateCommand
            cmd372.CommandType = CommandType.Text
            cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
            cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
            cmd372.ExecuteNonQuery()
            Dim Dr372 As SqlDataReader
            Dim strng372 As String
            Dr372 = cmd372.ExecuteReader
            If Dr372.Read Then
                Dim I372 As String = Dr372.Item(0).ToString
                strng372 = I372
            End If
            con372.Close()
            ' An existing ledger with this name is left untouched, and no second ledger is
            ' created.
            If ItemNameTxt.Text = strng372 Then
            Else
                ' The ledger insert gets its own new connection, conn6, separate from the lookup
                ' connection con372, which is already closed at this point.
                Dim conn6 As SqlConnection = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Dim da6 As SqlCommand = New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", conn6)

                da6.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                da6.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                da6.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                ' Text columns that do not apply to an item ledger are filled with the literal
                ' "Nill". The description is an empty string instead.
                da6.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                ' Val(0) gives a Double zero, which the parameter converts to Money here and to
                ' Int for the credit days limit below.
                da6.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                da6.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                da6.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                ' Fixed assets are filed under Assets on the debit side and shown in the FIXED
                ' ASSETS dashboard group.
                da6.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Fixed Assets"
                da6.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Assets"
                da6.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "FIXED ASSETS"
                da6.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                da6.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                da6.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                da6.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"



                If (conn6.State = ConnectionState.Open) Then
                    conn6.Close()
                End If
                conn6.Open()
                ' The item row is already committed by this point, so a ledger insert that affects
                ' no row only shows "Error" and leaves the item saved without its ledger.
                Dim i6 = da6.ExecuteNonQuery()

                If i6 = 1 Then
                Else
                    MsgBox("Error")
                End If
                conn6.Close()

            End If
        End If

        ' Consumables get an expense ledger under Indirect Expenses on the debit side, with no
        ' dashboard group.
        If ItemModeCmb.Text = "CONSUMABLES" Then
            ' This block repeats the fixed-asset ledger step with different ledger settings. Only
            ' one of the two mode tests can match a given mode text, so at most one ledger is
            ' created per save.
            con372.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con372.State = ConnectionState.Open Then
                con372.Close()
            End If
            con372.Open()
            cmd372 = con372.CreateCommand
            cmd372.CommandType = CommandType.Text
            cmd372.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
            cmd372.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
            cmd372.ExecuteNonQuery()
            Dim Dr372 As SqlDataReader
            Dim strng372 As String
            Dr372 = cmd372.ExecuteReader
            If Dr372.Read Then
                Dim I372 As String = Dr372.Item(0).ToString
                strng372 = I372
            End If
            con372.Close()
            If ItemNameTxt.Text = strng372 Then
            Else
                Dim conn6 As SqlConnection = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Dim da6 As SqlCommand = New SqlCommand("insert into LedgerHeadTbl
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
@LDefTAXCatShortNo)", conn6)

                da6.Parameters.Add("@LLedDisplayName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                da6.Parameters.Add("@LLedName", SqlDbType.VarChar).Value = ItemNameTxt.Text
                da6.Parameters.Add("@LLedgID", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                da6.Parameters.Add("@LLedTaxReg", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedMobNo", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedAddress", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDescription", SqlDbType.VarChar).Value = ""
                da6.Parameters.Add("@LLedCreditLimitAmt", SqlDbType.Money).Value = Val(0)
                da6.Parameters.Add("@LLedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedCreditDaysLimit", SqlDbType.Int).Value = Val(0)
                da6.Parameters.Add("@LLedCreditDaysPermission", SqlDbType.VarChar).Value = "Nill"
                ' A consumable's ledger is typed Expenses, whereas a fixed asset's ledger is typed
                ' Fixed Assets.
                da6.Parameters.Add("@LLedLedgerType", SqlDbType.VarChar).Value = "Expenses"
                da6.Parameters.Add("@LLedgerUnder", SqlDbType.VarChar).Value = "Indirect Expenses"
                da6.Parameters.Add("@LLedDashboardDisplay", SqlDbType.VarChar).Value = "NONE"
                da6.Parameters.Add("@LLedAct", SqlDbType.VarChar).Value = "Dr"
                da6.Parameters.Add("@LLedState", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedStateID", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                da6.Parameters.Add("@LLedArea", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedEmail", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultPricelist", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultMOP", SqlDbType.VarChar).Value = "Nill"
                da6.Parameters.Add("@LLedDefaultDiscPer", SqlDbType.Money).Value = Val(0)
                da6.Parameters.Add("@LDefTAXCatShortNo", SqlDbType.VarChar).Value = "Nill"



                If (conn6.State = ConnectionState.Open) Then
                    conn6.Close()
                End If
                conn6.Open()
                Dim i6 = da6.ExecuteNonQuery()

                If i6 = 1 Then
                Else
                    MsgBox("Error")
                End If
                conn6.Close()
            End If
        End If

        ' The cursor and buttons are restored before the counters are saved, so a later failure in
        ' the counter or refresh steps does not leave the save buttons disabled.
        Me.Cursor = Cursors.Default
        SaveBtn2.Enabled = True
        saveandnew.Enabled = True

        ' The counters advance only when their status box reads exactly "Enable". Any other text
        ' leaves the stored starting number unchanged for the next item.
        If ItemCodeStatusTextBox.Text = "Enable" Then
            ' The counter advances only after the insert, so the next item gets the next number.
            ' Val drops leading zeros: "0045" becomes "46".
            ItemCodeStartingTextBox.Text = Val(ItemCodeStartingTextBox.Text) + 1
            ' Validate and EndEdit commit the text-box edit to the bound SerialsTBL row. Without
            ' them, Update would not see the new counter value.
            Me.Validate()
            Me.SerialsTBLBindingSource.EndEdit()
            Me.SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        If BarcodeStatusTextBox.Text = "Enable" Then
            ' The barcode counter is committed and saved by its own Validate, EndEdit and Update
            ' calls, so it advances independently of the item code counter above. For example,
            ' "1000" becomes 1001.
            BarcodeStaringTextBox.Text = Val(BarcodeStaringTextBox.Text) + 1
            Me.Validate()
            Me.SerialsTBLBindingSource.EndEdit()
            Me.SerialsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Only the open item lists are refilled, so the new item shows in them without reopening
        ' those forms.
        If MainTransaction2.Visible = True Then
            ' The adapter's connection string is reset before Fill, so the refreshed list reads
            ' from the same database the lookups used.
            MainTransaction2.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            MainTransaction2.ItemHeadTblTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.ItemHeadTbl)
        End If
        If ProductListFrm.Visible = True Then
            ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)
        End If

        ' Clearing and re-running InitializeComponent rebuilds every control, which resets the
        ' form to its designer state. The load handler then runs again to refill the combos and
        ' counters.
        Dim oldControls(Me.Controls.Count - 1) As Control
        ' The controls are copied out first because Clear empties the collection, and the copied
        ' array is the only remaining reference to the old controls for disposal.
        Me.Controls.CopyTo(oldControls, 0)
        Me.Controls.Clear()
        ' Disposal is posted with BeginInvoke so it runs after this Click handler returns. That
        ' way the button whose event is still executing is not disposed while its handler is on
        ' the stack.
        Me.BeginInvoke(New Action(Sub()
                                      For Each oldControl As Control In oldControls
                                          oldControl.Dispose()
                                      Next
                                  End Sub))
        ' InitializeComponent creates new control instances and assigns them to the WithEvents
        ' fields, which reconnects the Handles clauses such as saveandnew.Click to the new
        ' controls.
        Me.InitializeComponent()
        ' The load handler is called directly with e passed as both sender and event arguments, so
        ' it must not rely on sender being the form.
        Call NewItemFrm_Load(e, e)
        ' The rebuilt background shape is stretched to the form's current size and placed at the
        ' origin, so it covers the whole client area.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

End Class
