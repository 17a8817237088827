' Handles voucher navigation, the highlight on the reference box, and the live item search of the
' transaction form. The back and forward buttons step the number in VcNoTxt by one and then enable
' LoadClickTmr, but they refuse to move while ImportedFetchTXT reads "IMPORTED".
' SearchText2_TextChanged handles each edit of SearchText2 in one of two ways, chosen by
' HeavyItemListTxt. With "Manage Heavy Item List" it queries SQL Server on every change and binds
' the resulting tables to the grids. Otherwise it only sets Filter strings on
' ItemHeadTblBindingSource and UnitConvertionHeadBindingSource over rows already bound.
' ItemSearchModeComboBox chooses the column searched in both paths, and EscapeLikeValue prepares
' typed text for the local Like filters.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    Private Sub MoveBackBtn_Click(sender As Object, e As EventArgs) Handles MoveBackBtn.Click
        ' Navigation is blocked while rows imported from another transaction are pending, so they
        ' cannot be left behind unsaved. The user must save first.
        If ImportedFetchTXT.Text = "IMPORTED" Then
            MsgBox("PLEASE SAVE. Could not able to exit imported from other transaction items without saving.")
            Exit Sub
        End If
        ' Val reads the leading number of the text, so "12" becomes 11 and empty or non-numeric
        ' text counts as 0, giving -1. The resulting Double is written back as text. No lower
        ' bound is checked here.
        VcNoTxt.Text = Val(VcNoTxt.Text) - 1
        ' The record is not loaded in this handler. Enabling LoadClickTmr is the only step taken
        ' after the number changes, so the load follows from that timer.
        LoadClickTmr.Enabled = True
    End Sub

    Private Sub MoveForwordBtn_Click(sender As Object, e As EventArgs) Handles MoveForwordBtn.Click
        If ImportedFetchTXT.Text = "IMPORTED" Then
            MsgBox("PLEASE SAVE.. Could not able to exit imported from other transaction items without saving.")
            Exit Sub
        End If
        ' Same stepping as the back button in the other direction: "12" becomes 13, and empty or
        ' non-numeric text becomes 1.
        VcNoTxt.Text = Val(VcNoTxt.Text) + 1
        LoadClickTmr.Enabled = True
    End Sub

    Private Sub ReferMain_GotFocus(sender As Object, e As EventArgs) Handles ReferMain.GotFocus
        ' Khaki marks the reference box as the active field. LostFocus, and a click on Panel3, set
        ' it back to white.
        ReferMain.BackColor = Color.Khaki
    End Sub

    Private Sub ReferMain_LostFocus(sender As Object, e As EventArgs) Handles ReferMain.LostFocus
        ReferMain.BackColor = Color.White
        ' Comparing to True twice still reduces to CheckBox1.Checked. When the box is ticked,
        ' leaving the field collapses ReferMain to a single line and unticks the box, so the
        ' expanded view lasts only while the field has focus.
        If CheckBox1.Checked = True = True Then
            ReferMain.Multiline = False
            CheckBox1.Checked = False
        End If
    End Sub

    Private Sub Panel3_Click(sender As Object, e As EventArgs) Handles Panel3.Click
        ' Clicking the surrounding panel clears the highlight even when focus has not moved away
        ' from ReferMain.
        ReferMain.BackColor = Color.White
    End Sub

    Private Sub ReferMain_Click(sender As Object, e As EventArgs) Handles ReferMain.Click
        ReferMain.BackColor = Color.Khaki
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' The exact text "Manage Heavy Item List" selects the server-query path. Any other value
        ' uses local BindingSource filters on rows already loaded.
        If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
            ' A failed connection or query ends the handler with its message shown to the user.
            ' Any other error here ends the handler silently through the second Catch.
            Try

                ' The first grid column is hidden before any results are bound.
                ItemHeadTblDataGridView.Columns(0).Visible = False

                Dim itemname As String = SearchText2.Text
                Dim searchmode As String = ItemSearchModeComboBox.Text

                ' Empty text skips every query and falls through to the visibility block below,
                ' which hides both the item grid and the conversion grid.
                If itemname <> "" Then
                    ItemHeadTblDataGridView.Visible = True


                    Select Case searchmode

                        Case "Item Name Search"

                            ' A single typed character clears the grid and leaves the handler
                            ' before the sort and visibility block runs, so the grid stays visible
                            ' but empty. Typing "a" clears it; typing "ab" runs the query.
                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If

                            ' The connection string is read from MdiMainFrm.DTConText on each
                            ' keystroke. The Using block closes the connection even if Fill
                            ' throws.
                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Returns at most 20 items whose name contains the text anywhere,
                                ' in name order. The text is passed as a parameter, but % or _
                                ' typed by the user still act as LIKE wildcards inside it.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost 
     FROM ItemHeadTbl 
     WHERE ItemName LIKE '%' + @Search + '%'
     ORDER BY ItemName", connection)


                                ' AddWithValue infers the parameter type from the .NET String it
                                ' receives.
                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                ' Fill opens the closed connection itself and closes it again when
                                ' it finishes.
                                adapter.Fill(table)

                                ' Each keystroke replaces the grid's data source with a new table
                                ' rather than merging rows.
                                ItemHeadTblDataGridView.DataSource = table


                            End Using

                        Case "Anywhere Search"

                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If

                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Matches against ItemAnywareSearch and adds that column to the
                                ' selected set, ordering the results by it.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemAnywareSearch
     FROM ItemHeadTbl 
     WHERE ItemAnywareSearch LIKE '%' + @Search + '%'
     ORDER BY ItemAnywareSearch", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using
                        Case "Item Code Search"


                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If

                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' An exact code match, so at most one row is returned; partial
                                ' codes find nothing here.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 1 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost 
     FROM ItemHeadTbl 
     WHERE ItemCode = @Search
     ORDER BY ItemCode", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using
                        ' Results go to DataGridView3 instead of the item grid. After this case,
                        ' the sort and visibility block below still acts on
                        ' ItemHeadTblDataGridView.
                        Case "Batch Code Scan"


                            If itemname.Length <= 1 Then
                                DataGridView3.DataSource = Nothing
                                Exit Sub
                            End If

                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Exact BatchCode lookup on BatchHead, returning at most one batch
                                ' row.
                                Dim command As New SqlClient.SqlCommand("
                    SELECT TOP 1 BatchID, BatchCode, BatchExpiry, BatchItemName, BatchItemCode, BatchItemBarcode, BatchPackingDate, BatchMRP, BatchAvailableQty, BatchItemNameOlang, BatchCost, BatchRetail, BatchWholsale, BatchMRP, BatchLastCost, BatchLandingCost 
                    FROM BatchHead 
                    WHERE BatchCode = @Search
                    ORDER BY BatchCode", connection)


                                command.Parameters.AddWithValue("@Search", SearchText2.Text)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                DataGridView3.DataSource = table


                            End Using
                        Case "Item Code Smart Search"

                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If

                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Same containment search as the name mode but on ItemCode, so
                                ' "12" finds codes such as "A120" and "312", up to 20 rows.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemAnywareSearch
     FROM ItemHeadTbl 
     WHERE ItemCode LIKE '%' + @Search + '%'
     ORDER BY ItemCode", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using
                        ' This mode works in two steps: it looks up the barcode in
                        ' UnitConvertionHead, then loads the item whose ItemCode is taken from the
                        ' matched conversion row.
                        Case "Barcode Scan"

                            ' Short input clears the conversion grid here, not the item grid,
                            ' which keeps its previous rows.
                            If SearchText2.Text.Length <= 1 Then
                                UnitConvertionHeadDataGridView.DataSource = Nothing
                                Exit Sub
                            End If

                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' The barcode must match ConvBarcode exactly, and at most one
                                ' conversion row is returned.
                                Dim command As New SqlClient.SqlCommand("
                            SELECT TOP 1 ConvID, ConvItemCode, ConvItemName, ConvBarcode, ConvMainUnit, ConvCostPrice, ConvRetailPrice, ConvMRP, ConvWholesalePrice, ConvtedUnit, ConvUnitOfMessure, ConvLastCost, ConvAverageCost, ConvLandingCost
                            FROM UnitConvertionHead 
                            WHERE ConvBarcode = @Search
                            ORDER BY ConvBarcode", connection)

                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                UnitConvertionHeadDataGridView.DataSource = table
                                UnitConvertionHeadDataGridView.Visible = True
                                UnitConvertionHeadDataGridView.BringToFront()



                            End Using

                            ' With no barcode match, this mode clears the item grid, so it does
                            ' not keep the rows it showed before.
                            If UnitConvertionHeadDataGridView.RowCount = 0 Then
                                UnitConvertionHeadDataGridView.Visible = False
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub

                            Else

                                UnitConvertionHeadDataGridView.Visible = True
                                UnitConvertionHeadDataGridView.BringToFront()

                                If itemname.Length <= 1 Then
                                    ItemHeadTblDataGridView.DataSource = Nothing
                                    Exit Sub
                                End If

                                Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                    Dim command As New SqlClient.SqlCommand("
     SELECT TOP 1 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost 
     FROM ItemHeadTbl 
     WHERE ItemCode = @Search
     ORDER BY ItemCode", connection)


                                    ' The second cell of the conversion grid's current row
                                    ' supplies the item code for the exact ItemCode match. If
                                    ' there is no current row, CurrentRow is Nothing and the
                                    ' general Catch ends the handler silently.
                                    command.Parameters.AddWithValue("@Search", UnitConvertionHeadDataGridView.CurrentRow.Cells(1).Value)

                                    Dim table As New DataTable
                                    Dim adapter As New SqlClient.SqlDataAdapter(command)
                                    adapter.Fill(table)

                                    ItemHeadTblDataGridView.DataSource = table


                                End Using
                            End If

                        Case "Def Language Search"

                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If


                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Searches the ItemNameOthLang column by containment, up to 20
                                ' rows.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemAnywareSearch
     FROM ItemHeadTbl 
     WHERE ItemNameOthLang LIKE '%' + @Search + '%'
     ORDER BY ItemNameOthLang", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using

                        Case "Tax Class / HSN Search"

                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If


                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Containment search on ItemTAXClass, so a partial class or HSN
                                ' value matches, up to 20 rows.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemAnywareSearch
     FROM ItemHeadTbl 
     WHERE ItemTAXClass LIKE '%' + @Search + '%'
     ORDER BY ItemTAXClass", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using

                        Case "Description Search"

                            If itemname.Length <= 1 Then
                                ItemHeadTblDataGridView.DataSource = Nothing
                                Exit Sub
                            End If


                            Using connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text)
                                ' Containment search on ItemDescription, up to 20 rows.
                                Dim command As New SqlClient.SqlCommand("
     SELECT TOP 20 ItemID, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemUnitConv, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemTotalVatPer, ItemPurchaseVatPer, ItemSalesVatPer, ItemSGSTPer, ItemCGSTPer, ItemIGSTPer, ItemCESSPer, ItemImage, ItemDescription, ItemReOrderLevel, ItemDeActive, ItemDiscountPer, ItemFollowUp, ItemBatchStatus, ItemWarranty, ItemCountryOfOrigin, ItemSection, ItemServiceReminder, ItemServiceRemindDays, ItemDueTittle, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemAddons, ItemSupplier, ItemRebatePer, ItemLastCost, ItemAverageCost, ItemLandingCost, ItemAnywareSearch
     FROM ItemHeadTbl 
     WHERE ItemDescription LIKE '%' + @Search + '%'
     ORDER BY ItemDescription", connection)


                                command.Parameters.AddWithValue("@Search", itemname)

                                Dim table As New DataTable
                                Dim adapter As New SqlClient.SqlDataAdapter(command)
                                adapter.Fill(table)

                                ItemHeadTblDataGridView.DataSource = table


                            End Using

                    End Select
                End If

                If SearchText2.Text <> "" Then
                    ItemHeadTblDataGridView.Visible = True
                    ' The sort uses whichever column sits at index 48 of the item grid. If the
                    ' grid has fewer than 49 columns, Columns(48) throws and the general Catch
                    ' ends the handler without showing anything.
                    ItemHeadTblDataGridView.Sort(Me.ItemHeadTblDataGridView.Columns(48), ListSortDirection.Ascending)

                Else
                    ItemHeadTblDataGridView.Visible = False
                    UnitConvertionHeadDataGridView.Visible = False
                End If


            Catch ex As SqlException
                ' Only SQL Server errors reach the user. Errors from the grids fall to the empty
                ' Catch below.
                MsgBox(ex.Message)
            Catch ex As Exception

            End Try
        Else

            ' Any error here ends the handler silently through the empty Catch.
            Try

                ' The local path hides the same first column before setting its filters.
                ItemHeadTblDataGridView.Columns(0).Visible = False

                Dim itemname As String = SearchText2.Text
                Dim searchmode As String = ItemSearchModeComboBox.Text

                If itemname <> "" Then
                    ItemHeadTblDataGridView.Visible = True


                    Select Case searchmode
                        Case "Item Name Search"
                            ' Quotes are doubled to escape them in the filter expression, so
                            ' O'Neil becomes 'O''Neil'. In this syntax * and % are wildcards
                            ' allowed only at the start or end of a pattern, so a % or * typed
                            ' inside the text is bracketed to match it literally.
                            ItemHeadTblBindingSource.Filter = "ItemName Like '%" & EscapeLikeValue(itemname) & "%'"
                            ' In the name-style modes, conversion rows are filtered by the item
                            ' code currently in ItemCodeTextBox1, not by the typed text. The
                            ' conversion list therefore follows the selected item.
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
                        Case "Anywhere Search"
                            ItemHeadTblBindingSource.Filter = "ItemAnywareSearch Like '%" & EscapeLikeValue(itemname) & "%'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
                        Case "Item Code Search"
                            ' Equality has no wildcards, so only quotes need doubling here. "AB'1"
                            ' is filtered as 'AB''1'.
                            ItemHeadTblBindingSource.Filter = "ItemCode = '" & itemname.Replace("'", "''") & "'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
                        Case "Item Code Smart Search"
                            ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & EscapeLikeValue(itemname) & "%'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
                        Case "Barcode Scan"
                            ' Barcode mode filters both sources by the typed text: items on
                            ' ItemBarcode and conversions on ConvBarcode. A barcode known only as
                            ' a conversion can show a conversion row while the item list is empty.
                            ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & itemname.Replace("'", "''") & "'"
                            UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" & itemname.Replace("'", "''") & "'"

                        Case "Def Language Search"


                            ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & EscapeLikeValue(itemname) & "%'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"

                        Case "Tax Class / HSN Search"


                            ItemHeadTblBindingSource.Filter = "ItemTAXClass Like '%" & EscapeLikeValue(itemname) & "%'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"


                        Case "Description Search"


                            ItemHeadTblBindingSource.Filter = "ItemDescription Like '%" & EscapeLikeValue(itemname) & "%'"
                            UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"

                    End Select
                End If

                ' Unlike the server path, empty text here hides only the item grid; the conversion
                ' grid is decided by the block below.
                If SearchText2.Text <> "" Then
                    ItemHeadTblDataGridView.Visible = True
                Else
                    ItemHeadTblDataGridView.Visible = False
                End If

                ' The conversion grid appears only when ItemUnitConvTextBox reads "Conversion
                ' Enabled" and the search text is not empty.
                If ItemUnitConvTextBox.Text = "Conversion Enabled" Then
                    If itemname <> "" Then
                        UnitConvertionHeadDataGridView.Visible = True
                    Else
                        UnitConvertionHeadDataGridView.Visible = False
                    End If
                Else
                    UnitConvertionHeadDataGridView.Visible = False
                End If

            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Escapes text for a DataColumn-expression Like pattern. Brackets are bracketed too, so a
    ''' bracket typed by the user cannot open a character class. Tracing "50%[a]'s" gives
    ''' "50[%][[]a[]]''s".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    ' Wrapping one character in brackets makes the filter match that character
                    ' literally.
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    ' A doubled quote keeps a quote inside the string literal the caller builds
                    ' around the result.
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

End Class
