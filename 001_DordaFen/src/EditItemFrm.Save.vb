' Saves the edits made on the item form back to the database when SaveBtn2 is clicked. Input
' checks run first, then lookups on separate connections make sure the entered code and barcode
' are not held by another item or by a conversion row. Any failure shows a message and ends the
' handler before any database write. The writes then run on con inside one transaction, where each
' field goes to ItemHeadTbl and to the copies kept in BatchHead, TransactionsTBL, ItemGroupTbl,
' AlternativeItems and, for two item modes, the ledger tables. Rows are found by the old code in
' itemcodeedit, and ledger lines by the old name in ItmNameTmpTxt; only after those updates is the
' code renamed everywhere and the conversion rows deleted and, for Unit Conversion, rebuilt,
' before the open product list is reloaded and the form closes.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.Drawing.Color

Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler runs in three stages. Checks that read only the controls come first, then three
    ''' lookups on their own connections, then one transaction on con. The nested Else blocks mean
    ''' each stage runs only when every check before it has passed, and each failed check leaves
    ''' through Exit Sub.
    ''' </summary>
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click

        ' A finished-goods item cannot use Unit Conversion as its unit. This is checked first, so
        ' nothing has been written when it stops.
        If ItemModeCmb.Text = "FINISHED GOODS" And UnitCmb.Text = "Unit Conversion" Then
            ' Show followed by TopMost keeps the message above this form. Exit Sub leaves every
            ' entry as typed so the user can correct it.
            MsgForm.MsgLabel.Text = "Error, FINISHED GOODS and Unit Conversion will not connet at the same time"
            ' Show does not block, so Exit Sub runs at once and the message stays open beside this
            ' form.
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' Same exclusion for group items.
        If ItemModeCmb.Text = "GROUP ITEMS" And UnitCmb.Text = "Unit Conversion" Then
            MsgForm.MsgLabel.Text = "Error, GROUP ITEMS and Unit Conversion will not connet at the same time"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Val reads the leading number and returns 0 when there is none. For example, Val("12.5")
        ' = 12.5, Val("7kg") = 7 and Val("abc") = 0. Either bound at 0 counts as missing. The test
        ' applies only while the status is "Enabled".
        If MinMaxStatusCmb.Text = "Enabled" And (Val(MaxRateTxt.Text) = 0 Or Val(MinRateTxt.Text) = 0) Then
            ' Only a zero bound stops the save here. A minimum larger than the maximum is not
            ' compared. When the status is anything other than "Enabled", both fields are later
            ' saved exactly as typed, blank included.
            MsgForm.MsgLabel.Text = "Please Enter Minium Rate Or Maximum Rate"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        '############### Space Validation on LEFT and RIGHT

        Dim ItemNameB As String = ItemNameTxt.Text
        ' Left(s, 1) and Right(s, 1) take one character. For an empty string both return "", which
        ' is not " ", so empty fields pass here and are reported by the fill check further down.
        ' Only a plain space is tested; any other leading or trailing character passes.
        Dim ItemNameLC5 As String = Microsoft.VisualBasic.Left(ItemNameB, 1)
        Dim ItemNameRC5 As String = Microsoft.VisualBasic.Right(ItemNameB, 1)
        Dim ItemNameOlangB As String = ItemNameDefLangTxt.Text
        Dim ItemNameOlangLC5 As String = Microsoft.VisualBasic.Left(ItemNameOlangB, 1)
        Dim ItemNameOlangRC5 As String = Microsoft.VisualBasic.Right(ItemNameOlangB, 1)
        ' Code and barcode get the same end checks. A space inside the text, as in "AB 12",
        ' passes, because only the first and last characters are taken.
        Dim ItemCodeB As String = ItemCodeTxt.Text
        Dim ItemCodeLC As String = Microsoft.VisualBasic.Left(ItemCodeB, 1)
        Dim ItemCodeRC As String = Microsoft.VisualBasic.Right(ItemCodeB, 1)
        Dim BarCodeB As String = BarCodeTxt.Text
        Dim BarCodeLC As String = Microsoft.VisualBasic.Left(BarCodeB, 1)
        Dim BarCodeRC As String = Microsoft.VisualBasic.Right(BarCodeB, 1)


        ' A leading or trailing space in name, other-language name, code or barcode stops the save
        ' before any database access.
        If ItemNameLC5 = " " Or ItemNameRC5 = " " Or ItemNameOlangLC5 = " " Or ItemNameOlangRC5 = " " Or ItemCodeLC = " " Or ItemCodeRC = " " Or BarCodeLC = " " Or BarCodeRC = " " Then
            ' ErrorUnwantedSpaces carries its own message, so no label text is set here, unlike
            ' the MsgForm checks.
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        Else

            '############### Empty Check
            If CostRateTxt.Text = "" Then
                ' These defaults are written into the text boxes themselves, so the user sees "0"
                ' even when a later check stops the save. Only cost, sales, wholesale, MRP,
                ' reorder level and discount get a default. The VAT, GST, cess, rebate and min/max
                ' boxes are saved as typed, even when blank.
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

            ' A blank expiry setting is stored in ItemBatchStatus as "Disabled".
            If ExpiryCmb.Text = "" Then
                ExpiryCmb.Text = "Disabled"
            End If

            ' A blank reminder-day count stores 0 days and clears the checkbox, so the check below
            ' sets the reminder to "Disabled".
            If SrvReminderTxt.Text = "" Then
                SrvReminderTxt.Text = "0"
                SrvRemindercmb.Text = "Disabled"
                ReminderChk.Checked = False
            End If

            ' The checkbox alone decides the saved reminder status and overwrites whatever the
            ' combo showed.
            If ReminderChk.Checked Then
                ' A checked box with a blank day count cannot reach this point. The blank case
                ' cleared the box just above, which gives "Disabled" with 0 days.
                SrvRemindercmb.Text = "Enabled"
            Else
                SrvRemindercmb.Text = "Disabled"
            End If

            '############## Duplicate Validation on Item code & barcode
            Dim ItmCod As String
            ' Each lookup uses its own connection from Form1.DTConText. A connection left open by
            ' an earlier use is closed first, because SqlConnection.Open throws on a connection
            ' that is already open.
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            ' cmd2 comes from con2, so the lookup runs outside the save's transaction, which is
            ' only begun later on con.
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ItemCode FROM ItemHeadTbl WHERE ItemCode = @ItemCode"
            ' AddWithValue sends the text as an nvarchar parameter. Whether a difference in letter
            ' case still counts as a match therefore depends on the column's collation.
            cmd2.Parameters.AddWithValue("@ItemCode", ItemCodeTxt.Text)
            ' For a SELECT, ExecuteNonQuery returns -1 and discards the result set. The reader on
            ' the next lines runs the query again to get the row.
            cmd2.ExecuteNonQuery()
            Dim DR3 As SqlDataReader
            DR3 = cmd2.ExecuteReader
            If DR3.Read Then
                ' The WHERE clause never matches a NULL ItemCode, so a row read here always holds
                ' the entered code.
                ItmCod = DR3(0).ToString
            End If
            ' Closing the connection also closes DR3, which is not used after this.
            con2.Close()
            ' When no row matches, ItmCod is Nothing, and VB's string "=" treats Nothing as "".
            ' The second test lets an item keep its own code: a match is reported only when the
            ' entered code differs from itemcodeedit. Only the first row of the result is read,
            ' which is enough because any match means the code is taken.
            If ItemCodeTxt.Text = ItmCod And ItemCodeTxt.Text <> itemcodeedit.Text Then
                ' An empty ItemCodeTxt with no matching row compares equal to the unset ItmCod,
                ' since both count as "". Such an entry is reported here as an existing code
                ' before the fill check further down can name it, unless itemcodeedit is empty
                ' too.
                MsgForm.MsgLabel.Text = "Item Code already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            Else

                ' ItmBarcod stays Nothing when no row matches. As with the code, an empty
                ' BarCodeTxt then compares equal to it and is reported as an existing barcode,
                ' unless barcodeedit is also empty.
                Dim ItmBarcod As String
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                ' Only ItemHeadTbl is searched in this lookup. The conversion-barcode table is
                ' searched next, on con31.
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode"
                cmd3.Parameters.AddWithValue("@Barcode", BarCodeTxt.Text)
                cmd3.ExecuteNonQuery()
                Dim DR4 As SqlDataReader
                DR4 = cmd3.ExecuteReader
                If DR4.Read Then
                    ItmBarcod = DR4(0).ToString
                End If
                con3.Close()
                ' Same rule for the barcode in ItemHeadTbl. A barcode equal to barcodeedit, the
                ' one the item already had, is never reported.
                If BarCodeTxt.Text = ItmBarcod And BarCodeTxt.Text <> barcodeedit.Text Then
                    ' For example, with barcodeedit "B01", entering "B01" passes even though the
                    ' item's own row matches. Entering "B02" when another item already holds "B02"
                    ' stops here.
                    MsgForm.MsgLabel.Text = "Barcode already exist"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Exit Sub
                Else

                    Dim BarcodeCheck12 As String
                    con31.ConnectionString = Form1.DTConText.Text
                    If con31.State = ConnectionState.Open Then
                        con31.Close()
                    End If
                    con31.Open()
                    cmd31 = con31.CreateCommand
                    cmd31.CommandType = CommandType.Text
                    ' The main barcode must also not appear among the unit-conversion barcodes.
                    ' This lookup runs before the item's conversion rows are deleted and
                    ' re-inserted below, so they are still in the table when it runs. Only
                    ' BarCodeTxt is looked up here.
                    cmd31.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode"
                    cmd31.Parameters.AddWithValue("@Barcode", BarCodeTxt.Text)
                    cmd31.ExecuteNonQuery()
                    Dim DR31 As SqlDataReader
                    DR31 = cmd31.ExecuteReader
                    If DR31.Read Then
                        BarcodeCheck12 = DR31(0).ToString
                    End If
                    con31.Close()
                    ' A barcode equal to barcodeedit passes even when it is found in
                    ' UnitConvertionHead.
                    If BarCodeTxt.Text = BarcodeCheck12 And BarCodeTxt.Text <> barcodeedit.Text Then
                        ' The exception covers only the old main barcode. A new main barcode that
                        ' equals one of this item's own conversion barcodes is still reported,
                        ' because those rows are found by this lookup like any other.
                        MsgForm.MsgLabel.Text = "Barcode Already Exist in Unit Conversions."
                        MsgForm.Show()
                        MsgForm.TopMost = True
                        Exit Sub
                    Else

                        ' Rates, reorder level, discount and expiry were given defaults above, so
                        ' they are never empty here. In practice this check catches the names,
                        ' code, barcode and the combo fields. An empty field already passed the
                        ' space test, because Left and Right of "" return "".
                        If ItemNameTxt.Text = "" Or ItemNameDefLangTxt.Text = "" Or ItemCodeTxt.Text = "" Or BarCodeTxt.Text = "" Or ItemModeCmb.Text = "" Or UnitCmb.Text = "" Or CategoryCmb.Text = "" Or ManufactCmb.Text = "" Or RackCmb.Text = "" Or TaxClassCmb.Text = "" Or CostRateTxt.Text = "" Or SalesRateTxt.Text = "" Or WholeSaleRateTxt.Text = "" Or MRPTxt.Text = "" Or ReOrderLevelTxt.Text = "" Or DiscountPerTxt.Text = "" Or ExpiryCmb.Text = "" Then
                            ' All seventeen fields are tested in one condition, so the message
                            ' does not say which one is empty. Section, supplier, country of
                            ' origin, description and due title are not in the list and may be
                            ' saved empty.
                            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                            Exit Sub
                        Else

                            ' The wait cursor and the disabled Save button are restored when the
                            ' statements below end, whether they went through or failed.
                            Cursor = Cursors.WaitCursor
                            SaveBtn2.Enabled = False
                            ' There is no Catch. An exception from any statement leaves this
                            ' handler after the Finally block, so the product-list refresh and
                            ' Me.Close below do not run and the form stays open with the entries
                            ' as typed.
                            Try

                            ' Each field is written by its own UPDATE that finds the row by
                            ' itemcodeedit. Matching on the old code keeps the row reachable while
                            ' ItemCodeTxt may already hold a new code, which is only stored near
                            ' the end.
                            con.ConnectionString = Form1.DTConText.Text
                            ' The Close before Open also covers a connection left open when an
                            ' exception skipped the con.Close that follows Commit.
                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If
                            con.Open()
                            ' The statements below run on con in one transaction, so one that throws
                            ' rolls back those before it and the item keeps its stored values.
                            Using saveTrans As SqlTransaction = con.BeginTransaction()
                            cmd = con.CreateCommand
                            ' SqlClient throws InvalidOperationException if a command runs on a
                            ' connection with a pending local transaction without being given that
                            ' transaction. For that reason every command here has Transaction set.
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' BatchHead, ItemGroupTbl and AlternativeItems each keep their own
                            ' copy of the item name, so they are updated alongside ItemHeadTbl.
                            cmd.CommandText = "Update BatchHead SET BatchItemName = @Value where BatchItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            ' The number of changed rows is not read. An item with no BatchHead
                            ' rows simply changes nothing here, and the save goes on.
                            cmd.ExecuteNonQuery()

                            ' A new command is made for each statement so it starts with an empty
                            ' parameter list. Adding @Value a second time to the same command
                            ' would leave two parameters with one name.
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' BatchSection gets the same SectionCmb text that ItemSection and
                            ' TransactionsTBL.MSection receive further down.
                            cmd.CommandText = "Update BatchHead SET BatchSection = @Value where BatchItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SectionCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Only rows that hold the item in GPItemCode get the new name. Rows
                            ' that hold it in BPMainItemCode keep their GPItemName and are changed
                            ' only by the code rename later.
                            cmd.CommandText = "Update ItemGroupTbl SET GPItemName = @Value where GPItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' ItemAnywareSearch below is built from this same ItemNameTxt, so the
                            ' header name and the search text stay in step.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemName = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Only rows where the item is AlItemCode get the name. Rows where it
                            ' is AlMasterItemCode change only their code, in the rename further
                            ' down.
                            cmd.CommandText = "Update AlternativeItems SET AlItemName = @Value where AlItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text

                            Dim ItemAnywareSearch As String
                            ' The search text joins name, code, barcode and description with
                            ' single spaces. For example, "Soap", "S01", "B01" and "Bath" give
                            ' "Soap S01 B01 Bath". An empty description leaves a trailing space.
                            ' It is built from the new code and barcode even though the row is
                            ' still found by the old code.
                            ItemAnywareSearch = ItemNameTxt.Text & " " & ItemCodeTxt.Text & " " & BarCodeTxt.Text & " " & DescriptionTxt.Text

                            cmd.CommandText = "Update ItemHeadTbl SET ItemAnywareSearch = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemAnywareSearch)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' TransactionsTBL lines for this item get the new other-language name
                            ' here, and below they get the barcode, country, category, section,
                            ' supplier and finally the code. Their prices are never touched.
                            cmd.CommandText = "Update TransactionsTBL SET MItemNameOthLang = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' BatchHead keeps its own other-language name, barcode and section for
                            ' the item.
                            cmd.CommandText = "Update BatchHead SET BatchItemNameOlang = @Value where BatchItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' The header's ItemNameOthLang receives the same text as the BatchHead
                            ' and TransactionsTBL copies.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemNameOthLang = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemNameDefLangTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Every existing transaction line of the item takes the current
                            ' barcode, so past lines show the barcode entered here and no longer
                            ' the one they were recorded with.
                            cmd.CommandText = "Update TransactionsTBL SET MBarcode = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update BatchHead SET BatchItemBarcode = @Value where BatchItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' The lookups above have already made sure this barcode is held by no
                            ' other ItemHeadTbl row and no conversion row, except when it equals
                            ' the old barcode in barcodeedit.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemBarcode = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", BarCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Country of origin is not part of the fill check, so an empty entry
                            ' clears the value in both the transaction lines and the header.
                            cmd.CommandText = "Update TransactionsTBL SET MCountryOfOrigin = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CountryofOrgintxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemCountryOfOrigin = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CountryofOrgintxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' The mode text is stored as is. The same text also decides below
                            ' whether the FIXED ASSET or CONSUMABLES ledger updates run.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemMode = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemModeCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' With Unit Conversion selected, ItemUnit stores that literal text,
                            ' and the actual unit names live in the conversion rows inserted
                            ' below.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemUnit = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", UnitCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            ' ItemUnitConv holds one of two literal texts, 'Conversion Enabled' or
                            ' 'Conversion Disabled', chosen only by the unit combo.
                            If UnitCmb.Text = "Unit Conversion" Then
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' The status text is written as a literal, so this command needs
                                ' only the @OldCode parameter.
                                cmd.CommandText = "Update ItemHeadTbl SET ItemUnitConv = 'Conversion Enabled' where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                            Else
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update ItemHeadTbl SET ItemUnitConv = 'Conversion Disabled' where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                            End If


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemManufacturer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ManufactCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemCategory = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CategoryCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Category also reaches the transaction lines. Rack, manufacturer and
                            ' tax class are kept only in ItemHeadTbl.
                            cmd.CommandText = "Update TransactionsTBL SET MCategory = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CategoryCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemRack = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", RackCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Nothing here derives a percentage from the tax class. The class and
                            ' each of the five percentages below are saved from their own
                            ' controls.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemTAXClass = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", TaxClassCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' The percentage boxes get no default and no fill check, so a blank
                            ' box sends "" as the value.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemPurchaseVatPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", PurchaseVATPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemSalesVatPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SalesVatPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemSGSTPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SGSTPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemCGSTPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CGSTPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemIGSTPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", IGSTPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemCESSPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", CessPerTextBox.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemBatchStatus = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ExpiryCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            ' Without unit conversion, the header prices come straight from the
                            ' rate fields. These were set to "0" above when blank. ItemLastCost
                            ' gets the same value as ItemCostRate.
                            If UnitCmb.Text <> "Unit Conversion" Then
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", CostRateTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()

                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' Because the typed cost is written to both columns, saving the
                                ' item sets its last cost to this value. For example, a cost of
                                ' "12.50" is stored in ItemCostRate and ItemLastCost alike.
                                cmd.CommandText = "Update ItemHeadTbl SET ItemLastCost = @Value where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", CostRateTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", SalesRateTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", WholeSaleRateTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()

                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", MRPTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                            Else
                                ' With unit conversion, the header prices are copied from one tier
                                ' row. The 2nd tier is used when MoreConverChk is off. The 3rd is
                                ' used when it is on and UnitName4th is empty. The 4th is used
                                ' when it is on and both UnitName3rd and UnitName4th are filled.
                                ' If MoreConverChk is on, UnitName3rd is empty and UnitName4th is
                                ' filled, none of the three branches runs and the stored header
                                ' prices stay as they were. The bigger-unit row never feeds these
                                ' columns.
                                If MoreConverChk.Checked = False Then
                                    ' These prices are read from the 2nd-tier boxes even when that
                                    ' tier is not inserted below. For example, with every 2nd-tier
                                    ' field filled except Barcode2nd, no 2nd conversion row is
                                    ' written, yet Cost2nd and the other 2nd prices still become
                                    ' the header prices.
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost2nd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemLastCost = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost2nd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", RetailAmt2nd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", WholeSale2nd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", MRPPrice2nd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                End If
                                ' 3rd-tier prices become the header prices. Cost3rd is written to
                                ' both ItemCostRate and ItemLastCost.
                                If MoreConverChk.Checked And UnitName4th.Text = "" Then
                                    ' For example, with MoreConverChk on, UnitName3rd "Box" and
                                    ' UnitName4th empty, this branch supplies the prices. Once
                                    ' UnitName4th is also filled, the 4th-tier branch below runs
                                    ' instead and this one does not.
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost3rd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemLastCost = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost3rd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", RetailAmt3rd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", WholeSale3rd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", MRPPrice3rd.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                End If
                                ' 4th-tier prices become the header prices. Cost4th is written to
                                ' both ItemCostRate and ItemLastCost.
                                If MoreConverChk.Checked And UnitName3rd.Text <> "" And UnitName4th.Text <> "" Then
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost4th.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemLastCost = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", Cost4th.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemSaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", RetailAmt4th.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemWholesaleRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", WholeSale4th.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()

                                    cmd = con.CreateCommand
                                    cmd.Transaction = saveTrans
                                    cmd.CommandType = CommandType.Text
                                    cmd.CommandText = "Update ItemHeadTbl SET ItemMRPRate = @Value where ItemCode = @OldCode"
                                    cmd.Parameters.AddWithValue("@Value", MRPPrice4th.Text)
                                    cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                    cmd.ExecuteNonQuery()
                                End If

                            End If

                            ' From here on, the fields are written in both unit modes.
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemMinRate = @Value where ItemCode = @OldCode"
                            ' The stored values are the typed texts, not the Val results. For
                            ' example, "7kg" passes the check at the top as 7 but is sent here as
                            ' "7kg".
                            cmd.Parameters.AddWithValue("@Value", MinRateTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemMaxRate = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", MaxRateTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemMinMaxStatus = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", MinMaxStatusCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemReOrderLevel = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ReOrderLevelTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemSupplier = @Value where ItemCode = @OldCode"
                            ' The supplier is also copied to TransactionsTBL.MRebateSupplier
                            ' below, while the rebate percentage is stored only in the header.
                            cmd.Parameters.AddWithValue("@Value", SupplierCMB.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemRebatePer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", RebatePer.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemDiscountPer = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", DiscountPerTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemDescription = @Value where ItemCode = @OldCode"
                            ' This is the same text that ends the search string stored earlier in
                            ' ItemAnywareSearch.
                            cmd.Parameters.AddWithValue("@Value", DescriptionTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemSection = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SectionCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' With this update, the section reaches all three tables that carry
                            ' it: BatchHead, ItemHeadTbl and TransactionsTBL.
                            cmd.CommandText = "Update TransactionsTBL SET MSection = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SectionCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update TransactionsTBL SET MRebateSupplier = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SupplierCMB.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' SrvRemindercmb was set from ReminderChk before any lookup ran, so
                            ' this column receives only "Enabled" or "Disabled".
                            cmd.CommandText = "Update ItemHeadTbl SET ItemServiceReminder = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SrvRemindercmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemServiceRemindDays = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", SrvReminderTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemHeadTbl SET ItemDueTittle = @Value where ItemCode = @OldCode"
                            ' The due title is neither defaulted nor part of the fill check, so it
                            ' may be stored empty.
                            cmd.Parameters.AddWithValue("@Value", DueTittleCmb.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            ' In this mode the item also has a ledger whose LedgID is the item
                            ' code. LedName is updated while LedgID still holds the old code, and
                            ' the ID is changed in the next statement. LedgerMainTBL rows are
                            ' found by the old name in ItmNameTmpTxt, not by code.
                            If ItemModeCmb.Text = "FIXED ASSET" Then
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' If no LedgerHeadTbl row has the old code as LedgID, this update
                                ' and the ID update after it change nothing, and the save
                                ' continues.
                                cmd.CommandText = "Update LedgerHeadTbl SET LedName = @Value where LedgID = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' This has to stay after the LedName update, which finds the
                                ' ledger row by the old code.
                                cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @Value where LedgID = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' The match is by name, so every LedgerMainTBL row whose
                                ' LedLedgerName equals the old name gets the new name.
                                cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @Value where LedLedgerName = @OldName"
                                ' When the name was not edited, ItmNameTmpTxt and ItemNameTxt are
                                ' equal and the matching rows get their own name written back.
                                cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                                cmd.Parameters.AddWithValue("@OldName", ItmNameTmpTxt.Text)
                                cmd.ExecuteNonQuery()
                            End If
                            ' Same three ledger updates as for FIXED ASSET, in the same order and
                            ' for the same reason.
                            If ItemModeCmb.Text = "CONSUMABLES" Then
                                ' These two mode blocks are the only ledger writes. Every other
                                ' mode, FINISHED GOODS and GROUP ITEMS included, leaves
                                ' LedgerHeadTbl and LedgerMainTBL untouched.
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update LedgerHeadTbl SET LedName = @Value where LedgID = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                ' This has to stay after the LedName update above, which finds the
                                ' row by the old code.
                                cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @Value where LedgID = @OldCode"
                                cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                                cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                                cmd.ExecuteNonQuery()
                                cmd = con.CreateCommand
                                cmd.Transaction = saveTrans
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @Value where LedLedgerName = @OldName"
                                cmd.Parameters.AddWithValue("@Value", ItemNameTxt.Text)
                                cmd.Parameters.AddWithValue("@OldName", ItmNameTmpTxt.Text)
                                cmd.ExecuteNonQuery()
                            End If

                            ' From here on, the old item code in each linked table is replaced
                            ' with the new one. Every column update above finds its rows by
                            ' itemcodeedit, so these renames have to stay after all of them.
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Existing transaction lines move to the new code. This runs after
                            ' every other TransactionsTBL update that finds lines by the old code.
                            cmd.CommandText = "Update TransactionsTBL SET MItemCode = @Value where MItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' This runs after the BatchHead name, section, other-language name and
                            ' barcode updates, which find rows by the old code.
                            cmd.CommandText = "Update BatchHead SET BatchItemCode = @Value where BatchItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update UnitConvertionHead SET ConvItemCode = @Value where ConvItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' The item code can sit in either ItemGroupTbl column, so GPItemCode
                            ' here and BPMainItemCode next are both renamed.
                            cmd.CommandText = "Update ItemGroupTbl SET GPItemCode = @Value where GPItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update ItemGroupTbl SET BPMainItemCode = @Value where BPMainItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' ItemHeadTbl's own key is changed only here, after every ItemHeadTbl
                            ' update above has found its row by itemcodeedit. Moving this
                            ' statement earlier would make those updates match no row. When
                            ' ItemCodeTxt equals itemcodeedit, it writes back the same value.
                            cmd.CommandText = "Update ItemHeadTbl SET ItemCode = @Value where ItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Both AlternativeItems columns can hold the item code, so each is
                            ' renamed.
                            cmd.CommandText = "Update AlternativeItems SET AlMasterItemCode = @Value where AlMasterItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()
                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            cmd.CommandText = "Update AlternativeItems SET AlItemCode = @Value where AlItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' Only the code column of ItemAddons changes. The rest of each add-on
                            ' row stays as it was.
                            cmd.CommandText = "Update ItemAddons SET AddItemCode = @Value where AddItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@Value", ItemCodeTxt.Text)
                            cmd.Parameters.AddWithValue("@OldCode", itemcodeedit.Text)
                            cmd.ExecuteNonQuery()


                            '####################  delete UnitConvertionHead by product code

                            cmd = con.CreateCommand
                            cmd.Transaction = saveTrans
                            cmd.CommandType = CommandType.Text
                            ' This delete matches on ItemCodeTxt, the code the rename above gave
                            ' the conversion rows. Conversion rows are inserted again below only
                            ' when Unit Conversion is selected, so any other unit leaves no
                            ' conversion rows under that key.
                            cmd.CommandText = "delete FROM UnitConvertionHead where ConvItemCode = @OldCode"
                            cmd.Parameters.AddWithValue("@OldCode", ItemCodeTxt.Text)
                            cmd.ExecuteNonQuery()


                            ' Conversion rows are written only for Unit Conversion. Each of the
                            ' four tiers is inserted only when its ten listed fields are all
                            ' non-empty, so a partly filled tier is skipped without a message.
                            ' Average cost and landed cost are not among the required fields and
                            ' may be written as "". Every value is sent as VarChar text.
                            If UnitCmb.Text = "Unit Conversion" Then
                                ' ItemCodeTxt is part of each tier condition, but the fill check
                                ' above has already made it non-empty. In practice the tier's
                                ' other nine fields decide whether its row is written.
                                If ItemCodeTxt.Text <> "" And UnitNameBigger.Text <> "" And QtyBigger.Text <> "" And ConvUnitBigger.Text <> "" And CostBigger.Text <> "" And RetailAmtBigger.Text <> "" And WholeSaleBigger.Text <> "" And MRPPriceBigger.Text <> "" And BarcodeBigger.Text <> "" And ItemNameBigger.Text <> "" Then
                                    ' Each tier is inserted on con in the save's transaction.
                                    Dim cmditemheadtbl11 As SqlCommand = New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", con, saveTrans)
                                    cmditemheadtbl11.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitNameBigger.Text
                                    ' QtyBigger goes to ConvtedUnit and ConvUnitBigger to
                                    ' ConvUnitOfMessure. All four tiers keep this same mapping of
                                    ' fields to columns, so a change to one insert has to be made
                                    ' in each.
                                    cmditemheadtbl11.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = QtyBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnitBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmtBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSaleBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPriceBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = BarcodeBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemNameBigger.Text
                                    ' ConvLastCost is given the same value as ConvCostPrice.
                                    cmditemheadtbl11.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = CostBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = AvgCostBigger.Text
                                    cmditemheadtbl11.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = LandedCostBigger.Text
                                    Dim j121 As Integer
                                    ' A failing insert throws instead of returning 0. That leaves
                                    ' the Using block without Commit and rolls back the whole
                                    ' save, so MsgBox below is reached only when the statement
                                    ' runs but reports a count other than 1.
                                    j121 = cmditemheadtbl11.ExecuteNonQuery()
                                    ' An INSERT ... VALUES of one row reports 1. Any other count
                                    ' only shows "Error", and the save still goes on to the next
                                    ' tier and closes the form.
                                    If j121 = 1 Then
                                    Else
                                        ' MsgBox is modal, so the open transaction waits until the
                                        ' box is dismissed.
                                        MsgBox("Error")
                                    End If
                                End If
                                ' The 2nd tier is also the source of the header prices when
                                ' MoreConverChk is off.
                                If ItemCodeTxt.Text <> "" And UnitName2nd.Text <> "" And Qty2nd.Text <> "" And ConvUnit2nd.Text <> "" And Cost2nd.Text <> "" And RetailAmt2nd.Text <> "" And WholeSale2nd.Text <> "" And MRPPrice2nd.Text <> "" And Barcode2nd.Text <> "" And ItemName2nd.Text <> "" Then
                                    Dim cmditemheadtbl22 As SqlCommand = New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", con, saveTrans)
                                    cmditemheadtbl22.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = AvgCost2nd.Text
                                    cmditemheadtbl22.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = LandedCost2nd.Text
                                    Dim j222 As Integer
                                    j222 = cmditemheadtbl22.ExecuteNonQuery()
                                    If j222 = 1 Then
                                    Else
                                        MsgBox("Error")
                                    End If
                                End If
                                ' The 3rd tier is the source of the header prices when
                                ' MoreConverChk is on and UnitName4th is empty.
                                If ItemCodeTxt.Text <> "" And UnitName3rd.Text <> "" And Qty3rd.Text <> "" And ConvUnit3rd.Text <> "" And Cost3rd.Text <> "" And RetailAmt3rd.Text <> "" And WholeSale3rd.Text <> "" And MRPPrice3rd.Text <> "" And Barcode3rd.Text <> "" And ItemName3rd.Text <> "" Then
                                    Dim cmditemheadtbl33 As SqlCommand = New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", con, saveTrans)
                                    cmditemheadtbl33.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = AvgCost3rd.Text
                                    cmditemheadtbl33.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = LandedCost3rd.Text
                                    Dim j333 As Integer
                                    j333 = cmditemheadtbl33.ExecuteNonQuery()
                                    If j333 = 1 Then
                                    Else
                                        MsgBox("Error")
                                    End If
                                End If
                                ' The 4th tier is the source of the header prices when
                                ' MoreConverChk is on and both UnitName3rd and UnitName4th are
                                ' filled.
                                If ItemCodeTxt.Text <> "" And UnitName4th.Text <> "" And Qty4th.Text <> "" And ConvUnit4th.Text <> "" And Cost4th.Text <> "" And RetailAmt4th.Text <> "" And WholeSale4th.Text <> "" And MRPPrice4th.Text <> "" And Barcode4th.Text <> "" And ItemName4th.Text <> "" Then
                                    ' Each complete tier becomes its own row under the same
                                    ' ConvItemCode. After a save the item therefore has between
                                    ' zero and four conversion rows, one for each tier whose
                                    ' fields were all filled.
                                    Dim cmditemheadtbl44 As SqlCommand = New SqlCommand("insert into UnitConvertionHead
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
@CConvLandingCost)", con, saveTrans)
                                    cmditemheadtbl44.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTxt.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = UnitName4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = Qty4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = ConvUnit4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = Cost4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailAmt4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholeSale4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPPrice4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = Barcode4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ItemName4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvLastCost", SqlDbType.VarChar).Value = Cost4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvAverageCost", SqlDbType.VarChar).Value = AvgCost4th.Text
                                    cmditemheadtbl44.Parameters.Add("@CConvLandingCost", SqlDbType.VarChar).Value = LandedCost4th.Text
                                    Dim j444 As Integer
                                    j444 = cmditemheadtbl44.ExecuteNonQuery()
                                    If j444 = 1 Then
                                    Else
                                        MsgBox("Error")
                                    End If
                                End If
                            End If

                            ' Commit makes every update, rename, delete and insert above permanent
                            ' together. A conversion insert that showed "Error" does not stop it,
                            ' so it is committed with the rest.
                            saveTrans.Commit()
                            End Using
                            con.Close()
                            Finally
                            ' A failed save can be corrected and saved again.
                            Cursor = Cursors.Default
                            SaveBtn2.Enabled = True
                            End Try

                            ' The product list is refilled only while it is open. Both tables are
                            ' reloaded because this save can change ItemHeadTbl and
                            ' UnitConvertionHead.
                            If ProductListFrm.Visible = True Then
                                ' The adapter's connection string is set before Fill, so the list
                                ' reads from the same database the save wrote to.
                                ProductListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                                ' Reloading the dataset table lets the list show the item's new
                                ' code, name and prices without reopening the form.
                                ProductListFrm.ItemHeadTblTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.ItemHeadTbl)

                                ProductListFrm.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                                ProductListFrm.UnitConvertionHeadTableAdapter.Fill(ProductListFrm.DordaFenDBDataSet.UnitConvertionHead)
                            End If
                            ' The form closes after any save that reached this point, including
                            ' one where a conversion insert showed "Error".
                            Me.Close()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
