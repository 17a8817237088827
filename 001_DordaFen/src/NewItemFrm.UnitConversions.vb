' Handles the new-item form's events for service reminders, item-name tidying and up to four
' unit-conversion rows: a bigger pack, then 2nd, 3rd and 4th units. Leaving a conversion barcode
' box looks the barcode up in UnitConvertionHead and ItemHeadTbl through the shared fields con2,
' cmd2, con3 and cmd3, and reads the connection string from Form1.DTConText on every call. Typing
' a unit name builds that row's item name, a default barcode and zero prices. Quantity boxes
' derive a row's prices from the bigger row, and percentage boxes mark up a row's own cost, so the
' box edited last decides the price shown.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports QRCoder
Imports System.Drawing.Imaging


Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets ReminderChk from the due-date caption, but only once the reminder box holds a nonzero
    ''' number.
    ''' </summary>
    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs) Handles SrvReminderTxt.TextChanged
        ' Val reads the leading number and returns 0 for empty or non-numeric text, so "" or "abc"
        ' leaves the check box as it was, while "30 days" reads as 30 and goes on.
        If Val(SrvReminderTxt.Text) = 0 Then
            Exit Sub
        End If

        ' Only five exact captions are acted on: blank and Warranty Till clear the check box, and
        ' Next Service, AMC Expiry and Insurance Expiry set it. Any other caption leaves it
        ' unchanged.
        If DueTittleCmb.Text = "" Then
            ReminderChk.Checked = False
        End If
        If DueTittleCmb.Text = "Next Service" Then
            ReminderChk.Checked = True
        End If
        If DueTittleCmb.Text = "Warranty Till" Then
            ReminderChk.Checked = False
        End If
        If DueTittleCmb.Text = "AMC Expiry" Then
            ReminderChk.Checked = True
        End If
        If DueTittleCmb.Text = "Insurance Expiry" Then
            ReminderChk.Checked = True
        End If
    End Sub

    Private Sub ItemNameTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles ItemNameTxt.KeyDown
    End Sub

    Private Sub ItemNameTxt_KeyUp(sender As Object, e As KeyEventArgs) Handles ItemNameTxt.KeyUp

    End Sub

    ''' <summary>
    ''' Trimming happens on leaving the box, and the UnitName*_TextChanged handlers read
    ''' ItemNameTxt.Text as it stands, so conversion item names built after focus has left use the
    ''' trimmed name.
    ''' </summary>
    Private Sub ItemNameTxt_LostFocus(sender As Object, e As EventArgs) Handles ItemNameTxt.LostFocus
        ItemNameTxt.Text = ItemNameTxt.Text.Trim
    End Sub

    ''' <summary>
    ''' The conversion panel shows only for the exact caption "Unit Conversion"; choosing any other
    ''' unit hides it without clearing the values already typed in its boxes.
    ''' </summary>
    Private Sub UnitCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitCmb.SelectedIndexChanged
        If UnitCmb.Text = "Unit Conversion" Then
            ConversionPnl.Visible = True
        Else
            ConversionPnl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The extra panel follows the check box; unchecking hides it but leaves the 2nd to 4th row
    ''' values in place.
    ''' </summary>
    Private Sub MoreConverChk_CheckedChanged(sender As Object, e As EventArgs) Handles MoreConverChk.CheckedChanged
        If MoreConverChk.Checked = True Then
            MoreConvPnl.Visible = True
        Else
            MoreConvPnl.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Runs three checks in order on a non-empty bigger-pack barcode: the conversion table, then
    ''' the item table, then the item's own barcode on this form. Any clash shows MsgForm with a
    ''' reason and clears the box. The item-table lookup sits in the Else branch, so it runs only
    ''' when no conversion row matched, and at most one table message is shown.
    ''' </summary>
    Private Sub BarcodeBigger_LostFocus(sender As Object, e As EventArgs) Handles BarcodeBigger.LostFocus
        If BarcodeBigger.Text <> "" Then
            con2.ConnectionString = Form1.DTConText.Text
            ' An open connection is closed before Open, because Open on an already-open
            ' SqlConnection throws.
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", BarcodeBigger.Text)
            cmd2.ExecuteNonQuery()
            Dim reader2 As SqlDataReader = cmd2.ExecuteReader
            ' BarcodeDB3 stays Nothing when no row matches. VB string equality treats Nothing as
            ' "", and the box is non-empty here, so with no row the comparison below is false and
            ' the item-table lookup runs.
            Dim BarcodeDB3 As String
            If reader2.Read Then
                BarcodeDB3 = reader2.Item(0).ToString
            End If
            con2.Close()

            If BarcodeBigger.Text = BarcodeDB3 Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                ' Clearing the box also makes the final same-as-item check skip, since that check
                ' needs non-empty text.
                BarcodeBigger.Text = ""
            Else
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", BarcodeBigger.Text)
                cmd3.ExecuteNonQuery()
                Dim reader3 As SqlDataReader = cmd3.ExecuteReader
                ' As with the conversion lookup, BarcodeDB stays Nothing when no item row matches,
                ' so an unused barcode passes on to the last check.
                Dim BarcodeDB As String
                If reader3.Read Then
                    BarcodeDB = reader3.Item(0).ToString
                End If
                con3.Close()

                If BarcodeBigger.Text = BarcodeDB Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    BarcodeBigger.Text = ""
                End If
            End If

            ' BarCodeTxt holds the item barcode typed on this form, which the table lookups do not
            ' see, so a conversion barcode equal to it is caught only here. Example: BarCodeTxt
            ' "8901" and BarcodeBigger "8901" clear the box even when neither table has that
            ' barcode.
            If BarcodeBigger.Text <> "" AndAlso BarCodeTxt.Text = BarcodeBigger.Text Then
                MsgForm.MsgLabel.Text = "Item barcode and conversion barcode are same"
                MsgForm.Show()
                MsgForm.TopMost = True
                BarcodeBigger.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same three checks as the bigger-pack handler on the 2nd-row barcode. Rows are not
    ''' compared with each other, so the 2nd and 3rd rows can hold the same barcode while it is
    ''' still absent from both tables.
    ''' </summary>
    Private Sub Barcode2nd_LostFocus(sender As Object, e As EventArgs) Handles Barcode2nd.LostFocus
        If Barcode2nd.Text <> "" Then
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode2nd.Text)
            cmd2.ExecuteNonQuery()
            Dim reader2 As SqlDataReader = cmd2.ExecuteReader
            Dim BarcodeDB3 As String
            If reader2.Read Then
                BarcodeDB3 = reader2.Item(0).ToString
            End If
            con2.Close()

            If Barcode2nd.Text = BarcodeDB3 Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode2nd.Text = ""
            Else
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode2nd.Text)
                cmd3.ExecuteNonQuery()
                Dim reader3 As SqlDataReader = cmd3.ExecuteReader
                Dim BarcodeDB As String
                If reader3.Read Then
                    BarcodeDB = reader3.Item(0).ToString
                End If
                con3.Close()

                If Barcode2nd.Text = BarcodeDB Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Barcode2nd.Text = ""
                End If
            End If

            If Barcode2nd.Text <> "" AndAlso BarCodeTxt.Text = Barcode2nd.Text Then
                MsgForm.MsgLabel.Text = "Item barcode and conversion barcode are same"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode2nd.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same three checks on the 3rd-row barcode: conversion table, then item table, then
    ''' the form's own item barcode.
    ''' </summary>
    Private Sub Barcode3rd_LostFocus(sender As Object, e As EventArgs) Handles Barcode3rd.LostFocus
        If Barcode3rd.Text <> "" Then
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode3rd.Text)
            cmd2.ExecuteNonQuery()
            Dim reader2 As SqlDataReader = cmd2.ExecuteReader
            Dim BarcodeDB3 As String
            If reader2.Read Then
                BarcodeDB3 = reader2.Item(0).ToString
            End If
            con2.Close()

            If Barcode3rd.Text = BarcodeDB3 Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode3rd.Text = ""
            Else
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode3rd.Text)
                cmd3.ExecuteNonQuery()
                Dim reader3 As SqlDataReader = cmd3.ExecuteReader
                Dim BarcodeDB As String
                If reader3.Read Then
                    BarcodeDB = reader3.Item(0).ToString
                End If
                con3.Close()

                If Barcode3rd.Text = BarcodeDB Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Barcode3rd.Text = ""
                End If
            End If

            If Barcode3rd.Text <> "" AndAlso BarCodeTxt.Text = Barcode3rd.Text Then
                MsgForm.MsgLabel.Text = "Item barcode and conversion barcode are same"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode3rd.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same three checks on the 4th-row barcode; a clash at any step shows one message and
    ''' empties the box.
    ''' </summary>
    Private Sub Barcode4th_LostFocus(sender As Object, e As EventArgs) Handles Barcode4th.LostFocus
        If Barcode4th.Text <> "" Then
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode4th.Text)
            cmd2.ExecuteNonQuery()
            Dim reader2 As SqlDataReader = cmd2.ExecuteReader
            Dim BarcodeDB3 As String
            If reader2.Read Then
                BarcodeDB3 = reader2.Item(0).ToString
            End If
            con2.Close()

            If Barcode4th.Text = BarcodeDB3 Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode4th.Text = ""
            Else
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode4th.Text)
                cmd3.ExecuteNonQuery()
                Dim reader3 As SqlDataReader = cmd3.ExecuteReader
                Dim BarcodeDB As String
                If reader3.Read Then
                    BarcodeDB = reader3.Item(0).ToString
                End If
                con3.Close()

                If Barcode4th.Text = BarcodeDB Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Barcode4th.Text = ""
                End If
            End If

            If Barcode4th.Text <> "" AndAlso BarCodeTxt.Text = Barcode4th.Text Then
                MsgForm.MsgLabel.Text = "Item barcode and conversion barcode are same"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode4th.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the unit name. The row's item name is rebuilt each time, so
    ''' ItemNameTxt "Rice" and unit "Bag" give "Rice Bag", and any manual edit to ItemNameBigger is
    ''' overwritten.
    ''' </summary>
    Private Sub UnitNameBigger_TextChanged(sender As Object, e As EventArgs) Handles UnitNameBigger.TextChanged
        ItemNameBigger.Text = ItemNameTxt.Text & " " & UnitNameBigger.Text
        ' A default barcode is made only while the box is empty, so it is generated once and later
        ' keystrokes keep it. Setting Text in code does not raise LostFocus, so this barcode is
        ' not checked against the tables until the user enters and leaves the box.
        If BarcodeBigger.Text = "" Then
            BarcodeBigger.Text = BarCodeTxt.Text & "1"
            '====================================   clearing special characters   =====================================

            Dim position As Integer
            Dim input As String
            ' Each listed symbol is turned into a space and every space is then removed, so spaces
            ' already in the item barcode are dropped too. Example: BarCodeTxt "AB-12 X" becomes
            ' "AB-12 X1", then "AB12X1".
            Dim allowedChars As String = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            input = BarcodeBigger.Text
            Dim charLength As Integer = Len(input)
            ' Now use the Mid function to look at each character
            ' and decide if you need to replace it with a space
            For position = 1 To charLength
                ' InStr gives the 1-based position of the character within the symbol list, or 0
                ' when it is absent. The Mid$ statement then overwrites that one character of
                ' input in place, which keeps the length fixed so the loop bound stays valid.
                If InStr(allowedChars, Mid$(input, position, 1)) <> 0 Then
                    ' Replace the character
                    Mid$(input, position, 1) = " "
                End If
            Next
            BarcodeBigger.Text = input
            BarcodeBigger.Text = BarcodeBigger.Text.Replace(" ", "")
            '====================================   clearing special characters finished   ============================
        End If
        ' Blank price boxes get "0" so later Val-based arithmetic sees a number; boxes that
        ' already hold a value are left alone.
        If CostBigger.Text = "" Then
            CostBigger.Text = "0"
        End If
        If RetailAmtBigger.Text = "" Then
            RetailAmtBigger.Text = "0"
        End If
        If WholeSaleBigger.Text = "" Then
            WholeSaleBigger.Text = "0"
        End If
        If MRPPriceBigger.Text = "" Then
            MRPPriceBigger.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the bigger-row pattern with suffix "2": item barcode "AB12" gives "AB122", and the
    ''' 2nd row's item name becomes ItemNameTxt plus this unit name.
    ''' </summary>
    Private Sub UnitName2nd_TextChanged(sender As Object, e As EventArgs) Handles UnitName2nd.TextChanged
        ItemName2nd.Text = ItemNameTxt.Text & " " & UnitName2nd.Text
        If Barcode2nd.Text = "" Then
            Barcode2nd.Text = BarCodeTxt.Text & "2"
            '====================================   clearing special characters   =====================================

            Dim position As Integer
            Dim input As String
            Dim allowedChars As String = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            input = Barcode2nd.Text
            Dim charLength As Integer = Len(input)
            ' Now use the Mid function to look at each character
            ' and decide if you need to replace it with a space
            For position = 1 To charLength
                If InStr(allowedChars, Mid$(input, position, 1)) <> 0 Then
                    ' Replace the character
                    Mid$(input, position, 1) = " "
                End If
            Next
            Barcode2nd.Text = input
            Barcode2nd.Text = Barcode2nd.Text.Replace(" ", "")
            '====================================   clearing special characters finished   ============================
        End If
        If Cost2nd.Text = "" Then
            Cost2nd.Text = "0"
        End If
        If RetailAmt2nd.Text = "" Then
            RetailAmt2nd.Text = "0"
        End If
        If WholeSale2nd.Text = "" Then
            WholeSale2nd.Text = "0"
        End If
        If MRPPrice2nd.Text = "" Then
            MRPPrice2nd.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern with suffix "3", so "AB12" gives "AB123". Symbols and spaces are
    ''' stripped the same way, and blank 3rd-row prices become "0".
    ''' </summary>
    Private Sub UnitName3rd_TextChanged(sender As Object, e As EventArgs) Handles UnitName3rd.TextChanged
        ItemName3rd.Text = ItemNameTxt.Text & " " & UnitName3rd.Text
        If Barcode3rd.Text = "" Then
            Barcode3rd.Text = BarCodeTxt.Text & "3"
            '====================================   clearing special characters   =====================================

            Dim position As Integer
            Dim input As String
            Dim allowedChars As String = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            input = Barcode3rd.Text
            Dim charLength As Integer = Len(input)
            ' Now use the Mid function to look at each character
            ' and decide if you need to replace it with a space
            For position = 1 To charLength
                If InStr(allowedChars, Mid$(input, position, 1)) <> 0 Then
                    ' Replace the character
                    Mid$(input, position, 1) = " "
                End If
            Next
            Barcode3rd.Text = input
            Barcode3rd.Text = Barcode3rd.Text.Replace(" ", "")
            '====================================   clearing special characters finished   ============================
        End If
        If Cost3rd.Text = "" Then
            Cost3rd.Text = "0"
        End If
        If RetailAmt3rd.Text = "" Then
            RetailAmt3rd.Text = "0"
        End If
        If WholeSale3rd.Text = "" Then
            WholeSale3rd.Text = "0"
        End If
        If MRPPrice3rd.Text = "" Then
            MRPPrice3rd.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern with suffix "4"; an empty BarCodeTxt yields just "4" as the default
    ''' barcode.
    ''' </summary>
    Private Sub UnitName4th_TextChanged(sender As Object, e As EventArgs) Handles UnitName4th.TextChanged
        ItemName4th.Text = ItemNameTxt.Text & " " & UnitName4th.Text
        If Barcode4th.Text = "" Then
            Barcode4th.Text = BarCodeTxt.Text & "4"
            '====================================   clearing special characters   =====================================

            Dim position As Integer
            Dim input As String
            Dim allowedChars As String = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            input = Barcode4th.Text
            Dim charLength As Integer = Len(input)
            ' Now use the Mid function to look at each character
            ' and decide if you need to replace it with a space
            For position = 1 To charLength
                If InStr(allowedChars, Mid$(input, position, 1)) <> 0 Then
                    ' Replace the character
                    Mid$(input, position, 1) = " "
                End If
            Next
            Barcode4th.Text = input
            Barcode4th.Text = Barcode4th.Text.Replace(" ", "")
            '====================================   clearing special characters finished   ============================
        End If
        If Cost4th.Text = "" Then
            Cost4th.Text = "0"
        End If
        If RetailAmt4th.Text = "" Then
            RetailAmt4th.Text = "0"
        End If
        If WholeSale4th.Text = "" Then
            WholeSale4th.Text = "0"
        End If
        If MRPPrice4th.Text = "" Then
            MRPPrice4th.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Entering the 2nd unit name box overwrites it with the bigger row's conversion unit and
    ''' resets Qty2nd to 1, so any unit or quantity typed earlier is replaced on every focus.
    ''' </summary>
    Private Sub UnitName2nd_GotFocus(sender As Object, e As EventArgs) Handles UnitName2nd.GotFocus

        ' This assignment raises UnitName2nd_TextChanged when the text differs. That handler
        ' builds the 2nd item name and default barcode and zero-fills blank prices before they are
        ' overwritten below.
        UnitName2nd.Text = ConvUnitBigger.Text
        ' Setting "1" raises Qty2nd_TextChanged only if the box held something else; the explicit
        ' per-unit prices below cover the case where it already read 1.
        Qty2nd.Text = 1
        ' Val returns Double, so dividing by a zero quantity would show Infinity or NaN rather
        ' than throw; the guard leaves the prices as they were instead.
        If Val(QtyBigger.Text) = 0 Then Exit Sub
        '---------------------------------------------------------------------------------------------------
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text)
        ' Each price is the bigger-pack price for one unit: CostBigger 120 and QtyBigger 12 give a
        ' cost of 10, and RetailAmtBigger 150 gives 12.5.
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text)

    End Sub
    ''' <summary>
    ''' A zero or non-numeric Qty2nd reads as 0 through Val, which sets all four 2nd-row prices to
    ''' 0.
    ''' </summary>
    Private Sub Qty2nd_TextChanged(sender As Object, e As EventArgs) Handles Qty2nd.TextChanged


        ' Scales from the bigger pack, not from this unit's own markup: CostBigger 120, QtyBigger
        ' 12 and Qty2nd 3 give 30. Any retail, wholesale or MRP price computed from percentages
        ' for this unit is replaced whenever the quantity changes. Results are not rounded, so 100
        ' / 3 * 1 shows as 33.3333333333333. With no bigger quantity the prices are left as they are.
        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)

    End Sub
    ''' <summary>
    ''' Scales from the bigger row, not from the 2nd row: CostBigger 120, QtyBigger 12 and Qty3rd 6
    ''' give 60 whatever the 2nd row holds. Prices typed or marked up for this row are replaced on
    ''' each quantity edit.
    ''' </summary>
    Private Sub Qty3rd_TextChanged(sender As Object, e As EventArgs) Handles Qty3rd.TextChanged


        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost3rd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        RetailAmt3rd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        WholeSale3rd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        MRPPrice3rd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
    End Sub
    ''' <summary>
    ''' Applies the same scaling to the 4th row. Qty4th "2.5" gives 25 from a cost of 120 over 12,
    ''' while "2,5" reads as 2 because Val accepts only a period as the decimal mark.
    ''' </summary>
    Private Sub Qty4th_TextChanged(sender As Object, e As EventArgs) Handles Qty4th.TextChanged

        If Val(QtyBigger.Text) = 0 Then Exit Sub
        Cost4th.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        RetailAmt4th.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        WholeSale4th.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        MRPPrice4th.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
    End Sub
    ''' <summary>
    ''' The retail price is cost plus that percentage of cost: CostBigger 200 at 15 gives 200 * 15 /
    ''' 100 + 200 = 230, and -10 gives 180. It uses the cost at the moment the percentage changes,
    ''' so editing CostBigger later does not update it.
    ''' </summary>
    Private Sub RetailPerBigger_TextChanged(sender As Object, e As EventArgs) Handles RetailPerBigger.TextChanged


        ' No rounding is applied, so a cost of 10 at 12.5 shows 11.25. The 2nd to 4th rows take
        ' this value only when their quantity changes.
        RetailAmtBigger.Text = ((((Val(CostBigger.Text) * Val(RetailPerBigger.Text))) / 100) + Val(CostBigger.Text))

    End Sub
    ''' <summary>
    ''' Marks up Cost2nd, which is itself scaled from the bigger row: Cost2nd 10 at 20 gives 12.
    ''' Val("20%") reads 20, so a trailing percent sign is accepted.
    ''' </summary>
    Private Sub RetailPer2nd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer2nd.TextChanged


        RetailAmt2nd.Text = ((((Val(Cost2nd.Text) * Val(RetailPer2nd.Text))) / 100) + Val(Cost2nd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same markup to the 3rd row's cost: Cost3rd 60 at 10 gives 66.
    ''' </summary>
    Private Sub RetailPer3rd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer3rd.TextChanged


        RetailAmt3rd.Text = ((((Val(Cost3rd.Text) * Val(RetailPer3rd.Text))) / 100) + Val(Cost3rd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same markup to the 4th row's cost. An empty percentage reads as 0 and sets the
    ''' retail amount equal to the cost.
    ''' </summary>
    Private Sub RetailPer4th_TextChanged(sender As Object, e As EventArgs) Handles RetailPer4th.TextChanged


        RetailAmt4th.Text = ((((Val(Cost4th.Text) * Val(RetailPer4th.Text))) / 100) + Val(Cost4th.Text))

    End Sub
    ''' <summary>
    ''' The wholesale price uses the same cost-plus-percentage formula as retail: CostBigger 200 at
    ''' 8 gives 216. It does not depend on the retail figure, so wholesale can end up above retail.
    ''' </summary>
    Private Sub WholePerBigger_TextChanged(sender As Object, e As EventArgs) Handles WholePerBigger.TextChanged


        WholeSaleBigger.Text = ((((Val(CostBigger.Text) * Val(WholePerBigger.Text))) / 100) + Val(CostBigger.Text))

    End Sub
    ''' <summary>
    ''' Applies the wholesale markup to the 2nd row's scaled cost: Cost2nd 10 at 5 gives 10.5.
    ''' </summary>
    Private Sub WholePer2nd_TextChanged(sender As Object, e As EventArgs) Handles WholePer2nd.TextChanged


        WholeSale2nd.Text = ((((Val(Cost2nd.Text) * Val(WholePer2nd.Text))) / 100) + Val(Cost2nd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same wholesale markup to the 3rd row, based on Cost3rd only.
    ''' </summary>
    Private Sub WholePer3rd_TextChanged(sender As Object, e As EventArgs) Handles WholePer3rd.TextChanged


        WholeSale3rd.Text = ((((Val(Cost3rd.Text) * Val(WholePer3rd.Text))) / 100) + Val(Cost3rd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same wholesale markup to the 4th row; with Cost4th 0 the result is 0 whatever
    ''' the percentage.
    ''' </summary>
    Private Sub WholePer4th_TextChanged(sender As Object, e As EventArgs) Handles WholePer4th.TextChanged


        WholeSale4th.Text = ((((Val(Cost4th.Text) * Val(WholePer4th.Text))) / 100) + Val(Cost4th.Text))

    End Sub
    ''' <summary>
    ''' The MRP price follows the cost-plus-percentage formula too: CostBigger 200 at 25 gives 250.
    ''' Nothing here compares it with the retail or wholesale price.
    ''' </summary>
    Private Sub MRPBPerBigger_TextChanged(sender As Object, e As EventArgs) Handles MRPBPerBigger.TextChanged


        MRPPriceBigger.Text = ((((Val(CostBigger.Text) * Val(MRPBPerBigger.Text))) / 100) + Val(CostBigger.Text))

    End Sub
    ''' <summary>
    ''' Applies the MRP markup to the 2nd row's cost: Cost2nd 12.5 at 20 gives 15.
    ''' </summary>
    Private Sub MRPBPer2nd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer2nd.TextChanged


        MRPPrice2nd.Text = ((((Val(Cost2nd.Text) * Val(MRPBPer2nd.Text))) / 100) + Val(Cost2nd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same MRP markup to the 3rd row, from Cost3rd.
    ''' </summary>
    Private Sub MRPBPer3rd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer3rd.TextChanged


        MRPPrice3rd.Text = ((((Val(Cost3rd.Text) * Val(MRPBPer3rd.Text))) / 100) + Val(Cost3rd.Text))

    End Sub
    ''' <summary>
    ''' Applies the same MRP markup to the 4th row, from Cost4th; the result is written unrounded
    ''' like the other percentage handlers.
    ''' </summary>
    Private Sub MRPBPer4th_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer4th.TextChanged


        MRPPrice4th.Text = ((((Val(Cost4th.Text) * Val(MRPBPer4th.Text))) / 100) + Val(Cost4th.Text))

    End Sub


End Class
