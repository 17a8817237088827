' Validates and fills the four conversion-unit rows (bigger, 2nd, 3rd and 4th) of the quick new
' item form. Each row's barcode box is checked when it loses focus: first against
' UnitConvertionHead, then ItemHeadTbl, then the item's own barcode. It is cleared with a message
' at the first clash. Typing a unit name builds that row's item name and, unless the user typed a
' barcode, a barcode from it, with the box's Tag remembering the last built value. Smaller-unit
' prices come from the bigger row's prices divided by its quantity, and percentage boxes add a
' markup to each row's cost.
Imports System.Data.SqlClient 'GETS MSSQL DATABASE

Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits Form

    ''' <summary>
    ''' Runs three duplicate checks on the bigger unit's barcode in a fixed order, clearing the box
    ''' and showing one message when a check matches.
    ''' </summary>
    Private Sub BarcodeBigger_LostFocus(sender As Object, e As EventArgs) Handles BarcodeBigger.LostFocus
        ' An empty box is never checked, so leaving a blank barcode raises no query and no
        ' message.
        If BarcodeBigger.Text = "" Then
            Exit Sub
        End If
        ' Stays Nothing when no row matches; VB compares Nothing as an empty string, and the box
        ' is not empty here, so no row means no clash.
        Dim CheckBarcode As String

        ''Check Conversion Table
        con2.ConnectionString = Form1.DTConText.Text
        ' con2 and cmd2 are form-level and reused by every barcode handler, so the connection
        ' string is reset from Form1's box and an open connection is closed before reopening.
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()

        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        cmd2.Parameters.AddWithValue("@ConvBarcode", BarcodeBigger.Text)
        cmd2.ExecuteNonQuery()

        Dim SExReader As SqlDataReader = cmd2.ExecuteReader
        ' Read returns False when no row holds this barcode, which leaves CheckBarcode unset.
        If SExReader.Read Then
            CheckBarcode = SExReader.Item(0).ToString
        End If
        con2.Close()

        ' The item table is queried only when the conversion table had no match, so at most one
        ' "already exist" message appears per leave.
        If BarcodeBigger.Text = CheckBarcode Then
            MsgBox("Barcode already exist in Unit Conversion")
            BarcodeBigger.Text = ""
        Else
            ''Check Item
            Dim CheckBarcode2 As String

            ' con3 and cmd3 are a second form-level pair, prepared the same way as con2 before the
            ' item lookup.
            con3.ConnectionString = Form1.DTConText.Text
            If con3.State = ConnectionState.Open Then con3.Close()
            con3.Open()

            cmd3 = con3.CreateCommand
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
            cmd3.Parameters.AddWithValue("@ItemBarcode", BarcodeBigger.Text)
            cmd3.ExecuteNonQuery()

            Dim IDexReader As SqlDataReader = cmd3.ExecuteReader
            If IDexReader.Read Then
                CheckBarcode2 = IDexReader.Item(0).ToString
            End If
            con3.Close()

            ' As with CheckBarcode, an unmatched lookup leaves CheckBarcode2 as Nothing, which
            ' never equals the non-empty box text.
            If BarcodeBigger.Text = CheckBarcode2 Then
                MsgBox("Barcode already exist in Items")
                BarcodeBigger.Text = ""
            End If
        End If

        ' This runs after both lookups, even when one of them has already cleared the field. A
        ' cleared field is skipped, so an empty item barcode brings no second message.
        If BarcodeBigger.Text <> "" AndAlso BarCodeTxt.Text = BarcodeBigger.Text Then
            MsgBox("Item barcode and conversion barcode are same")
            BarcodeBigger.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Same three checks as for the bigger unit, run against Barcode2nd. Each row is checked only
    ''' against the tables and the main barcode, not against the other rows.
    ''' </summary>
    Private Sub Barcode2nd_LostFocus(sender As Object, e As EventArgs) Handles Barcode2nd.LostFocus
        If Barcode2nd.Text = "" Then
            Exit Sub
        End If
        Dim CheckBarcode As String

        ''Check Conversion Table
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()

        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode2nd.Text)
        cmd2.ExecuteNonQuery()

        Dim SExReader As SqlDataReader = cmd2.ExecuteReader
        If SExReader.Read Then
            CheckBarcode = SExReader.Item(0).ToString
        End If
        con2.Close()

        If Barcode2nd.Text = CheckBarcode Then
            MsgBox("Barcode already exist in Unit Conversion")
            Barcode2nd.Text = ""
        Else
            ''Check Item
            Dim CheckBarcode2 As String

            con3.ConnectionString = Form1.DTConText.Text
            If con3.State = ConnectionState.Open Then con3.Close()
            con3.Open()

            cmd3 = con3.CreateCommand
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
            cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode2nd.Text)
            cmd3.ExecuteNonQuery()

            Dim IDexReader As SqlDataReader = cmd3.ExecuteReader
            If IDexReader.Read Then
                CheckBarcode2 = IDexReader.Item(0).ToString
            End If
            con3.Close()

            If Barcode2nd.Text = CheckBarcode2 Then
                MsgBox("Barcode already exist in Items")
                Barcode2nd.Text = ""
            End If
        End If

        ' A box already cleared by a table match is skipped, so only one message is shown.
        If Barcode2nd.Text <> "" AndAlso BarCodeTxt.Text = Barcode2nd.Text Then
            MsgBox("Item barcode and conversion barcode are same")
            Barcode2nd.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same three checks, run against Barcode3rd.
    ''' </summary>
    Private Sub Barcode3rd_LostFocus(sender As Object, e As EventArgs) Handles Barcode3rd.LostFocus
        If Barcode3rd.Text = "" Then
            Exit Sub
        End If
        Dim CheckBarcode As String

        ''Check Conversion Table
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()

        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode3rd.Text)
        cmd2.ExecuteNonQuery()

        Dim SExReader As SqlDataReader = cmd2.ExecuteReader
        If SExReader.Read Then
            CheckBarcode = SExReader.Item(0).ToString
        End If
        con2.Close()

        If Barcode3rd.Text = CheckBarcode Then
            MsgBox("Barcode already exist in Unit Conversion")
            Barcode3rd.Text = ""
        Else
            ''Check Item Table
            Dim CheckBarcode2 As String

            con3.ConnectionString = Form1.DTConText.Text
            If con3.State = ConnectionState.Open Then con3.Close()
            con3.Open()

            cmd3 = con3.CreateCommand
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
            cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode3rd.Text)
            cmd3.ExecuteNonQuery()

            Dim IDexReader As SqlDataReader = cmd3.ExecuteReader
            If IDexReader.Read Then
                CheckBarcode2 = IDexReader.Item(0).ToString
            End If
            con3.Close()

            If Barcode3rd.Text = CheckBarcode2 Then
                MsgBox("Barcode already exist in Items")
                Barcode3rd.Text = ""
            End If
        End If

        If Barcode3rd.Text <> "" AndAlso BarCodeTxt.Text = Barcode3rd.Text Then
            MsgBox("Item barcode and conversion barcode are same")
            Barcode3rd.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same three checks, run against Barcode4th.
    ''' </summary>
    Private Sub Barcode4th_LostFocus(sender As Object, e As EventArgs) Handles Barcode4th.LostFocus
        If Barcode4th.Text = "" Then
            Exit Sub
        End If
        Dim CheckBarcode As String

        ''Check Conversion Table
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()

        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
        cmd2.Parameters.AddWithValue("@ConvBarcode", Barcode4th.Text)
        cmd2.ExecuteNonQuery()

        Dim SExReader As SqlDataReader = cmd2.ExecuteReader
        If SExReader.Read Then
            CheckBarcode = SExReader.Item(0).ToString
        End If
        con2.Close()

        If Barcode4th.Text = CheckBarcode Then
            MsgBox("Barcode already exist in Unit Conversion")
            Barcode4th.Text = ""
        Else
            ''Check Item Table
            Dim CheckBarcode2 As String

            con3.ConnectionString = Form1.DTConText.Text
            If con3.State = ConnectionState.Open Then con3.Close()
            con3.Open()

            cmd3 = con3.CreateCommand
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
            cmd3.Parameters.AddWithValue("@ItemBarcode", Barcode4th.Text)
            cmd3.ExecuteNonQuery()

            Dim IDexReader As SqlDataReader = cmd3.ExecuteReader
            If IDexReader.Read Then
                CheckBarcode2 = IDexReader.Item(0).ToString
            End If
            con3.Close()

            If Barcode4th.Text = CheckBarcode2 Then
                MsgBox("Barcode already exist in Items")
                Barcode4th.Text = ""
            End If
        End If

        If Barcode4th.Text <> "" AndAlso BarCodeTxt.Text = Barcode4th.Text Then
            MsgBox("Item barcode and conversion barcode are same")
            Barcode4th.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds this row's item name on every keystroke as item name, a space, then unit name. For
    ''' example, "Rice" and "Bag" give "Rice Bag".
    ''' </summary>
    Private Sub UnitNameBigger_TextChanged(sender As Object, e As EventArgs) Handles UnitNameBigger.TextChanged
        ItemNameBigger.Text = ItemNameTxt.Text & " " & UnitNameBigger.Text
        ' A barcode is built while this field is empty or still holds the barcode built last
        ' (kept in its Tag), so it follows each keystroke in the unit name. A typed barcode is
        ' never overwritten.
        If BarcodeBigger.Text = "" OrElse BarcodeBigger.Text = BarcodeBigger.Tag Then
            ' Built from the same text as the item name, so the barcode follows changes to the
            ' unit name while it is still generated.
            BarcodeBigger.Text = ItemNameTxt.Text & " " & UnitNameBigger.Text

            Dim counter As Integer
            Dim temp As String
            Dim InvalidSpaceChar As String
            temp = BarcodeBigger.Text
            InvalidSpaceChar = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            ' The Mid statement overwrites one character in place, so each listed mark becomes a
            ' space and the length is kept. For example, "Rice 5kg Bag." becomes "Rice 5kg Bag ".
            For counter = 1 To Len(temp)
                If InStr(InvalidSpaceChar, Mid(temp, counter, 1)) <> 0 Then
                    Mid(temp, counter, 1) = " "
                End If
            Next counter

            BarcodeBigger.Text = temp

            ' Removes every space, whether typed or left by a replaced mark, so "Rice 5kg Bag "
            ' ends as "Rice5kgBag".
            BarcodeBigger.Text = BarcodeBigger.Text.Replace(" ", "")
            ' Stored so that the next keystroke can tell the box still holds a generated value and
            ' may be rebuilt.
            BarcodeBigger.Tag = BarcodeBigger.Text
        End If

        ' Only empty price boxes are set to "0"; a value already entered is left as it is.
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

    Private Sub UnitName2nd_TextChanged(sender As Object, e As EventArgs) Handles UnitName2nd.TextChanged
        ' Same name and barcode generation as for the bigger unit, including the rule that a
        ' typed barcode is kept.
        ItemName2nd.Text = ItemNameTxt.Text & " " & UnitName2nd.Text
        If Barcode2nd.Text = "" OrElse Barcode2nd.Text = Barcode2nd.Tag Then
            Barcode2nd.Text = ItemNameTxt.Text & " " & UnitName2nd.Text


            Dim counter As Integer
            Dim temp As String
            Dim InvalidSpaceChar As String
            temp = Barcode2nd.Text
            InvalidSpaceChar = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For counter = 1 To Len(temp)
                If InStr(InvalidSpaceChar, Mid(temp, counter, 1)) <> 0 Then
                    Mid(temp, counter, 1) = " "
                End If
            Next counter

            Barcode2nd.Text = temp

            Barcode2nd.Text = Barcode2nd.Text.Replace(" ", "")
            Barcode2nd.Tag = Barcode2nd.Text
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
    ''' Same name and barcode generation for the 3rd unit row.
    ''' </summary>
    Private Sub UnitName3rd_TextChanged(sender As Object, e As EventArgs) Handles UnitName3rd.TextChanged
        ItemName3rd.Text = ItemNameTxt.Text & " " & UnitName3rd.Text
        If Barcode3rd.Text = "" OrElse Barcode3rd.Text = Barcode3rd.Tag Then
            Barcode3rd.Text = ItemNameTxt.Text & " " & UnitName3rd.Text

            Dim counter As Integer
            Dim temp As String
            Dim InvalidSpaceChar As String
            temp = Barcode3rd.Text
            InvalidSpaceChar = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For counter = 1 To Len(temp)
                If InStr(InvalidSpaceChar, Mid(temp, counter, 1)) <> 0 Then
                    Mid(temp, counter, 1) = " "
                End If
            Next counter

            Barcode3rd.Text = temp

            Barcode3rd.Text = Barcode3rd.Text.Replace(" ", "")
            Barcode3rd.Tag = Barcode3rd.Text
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
    ''' Same name and barcode generation for the 4th unit row.
    ''' </summary>
    Private Sub UnitName4th_TextChanged(sender As Object, e As EventArgs) Handles UnitName4th.TextChanged
        ItemName4th.Text = ItemNameTxt.Text & " " & UnitName4th.Text
        If Barcode4th.Text = "" OrElse Barcode4th.Text = Barcode4th.Tag Then
            Barcode4th.Text = ItemNameTxt.Text & " " & UnitName4th.Text

            Dim counter As Integer
            Dim temp As String
            Dim InvalidSpaceChar As String
            temp = Barcode4th.Text
            InvalidSpaceChar = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For counter = 1 To Len(temp)
                If InStr(InvalidSpaceChar, Mid(temp, counter, 1)) <> 0 Then
                    Mid(temp, counter, 1) = " "
                End If
            Next counter

            Barcode4th.Text = temp

            Barcode4th.Text = Barcode4th.Text.Replace(" ", "")
            Barcode4th.Tag = Barcode4th.Text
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
    ''' Runs every time this box gains focus, reseeding the 2nd row from the bigger row and
    ''' overwriting earlier edits. For example, CostBigger 120 and QtyBigger 12 give Cost2nd 10.
    ''' </summary>
    Private Sub UnitName2nd_GotFocus(sender As Object, e As EventArgs) Handles UnitName2nd.GotFocus
        ' Setting the unit name also fires UnitName2nd_TextChanged when the text differs, which
        ' rebuilds the item name and the generated barcode.
        UnitName2nd.Text = ConvUnitBigger.Text
        ' Setting Qty2nd fires Qty2nd_TextChanged when the text changes, and that computes the
        ' same per-unit prices multiplied by 1.
        Qty2nd.Text = 1
        ' Val reads an empty or zero QtyBigger as 0. Double division then yields Infinity, or NaN
        ' when the price is also 0, and the result is written as text without raising an error.
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text)
    End Sub

    ''' <summary>
    ''' Each price is the bigger price divided by QtyBigger, times this quantity. Cost 120,
    ''' QtyBigger 12 and Qty2nd 3 give 30. This overwrites any amount set from the percentage boxes,
    ''' because those apply only when their own text changes.
    ''' </summary>
    Private Sub Qty2nd_TextChanged(sender As Object, e As EventArgs) Handles Qty2nd.TextChanged
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub

    ''' <summary>
    ''' Same scaling for the 3rd unit. It reads the bigger row directly, not the 2nd row.
    ''' </summary>
    Private Sub Qty3rd_TextChanged(sender As Object, e As EventArgs) Handles Qty3rd.TextChanged
        Cost3rd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        RetailAmt3rd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        WholeSale3rd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        MRPPrice3rd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
    End Sub

    ''' <summary>
    ''' Same scaling for the 4th unit, also based on the bigger row.
    ''' </summary>
    Private Sub Qty4th_TextChanged(sender As Object, e As EventArgs) Handles Qty4th.TextChanged
        Cost4th.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        RetailAmt4th.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        WholeSale4th.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        MRPPrice4th.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
    End Sub

    ''' <summary>
    ''' The amount is the cost plus that percentage of the cost: cost 10 at 25 gives 10*25/100+10 =
    ''' 12.5. The cost is read only when the percentage changes, so a later cost change leaves this
    ''' amount unchanged.
    ''' </summary>
    Private Sub RetailPerBigger_TextChanged(sender As Object, e As EventArgs) Handles RetailPerBigger.TextChanged
        RetailAmtBigger.Text = Val(CostBigger.Text) * Val(RetailPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    ''' <summary>
    ''' Uses this row's own cost, so the markup builds on Cost2nd as already derived from the bigger
    ''' row.
    ''' </summary>
    Private Sub RetailPer2nd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer2nd.TextChanged
        RetailAmt2nd.Text = Val(Cost2nd.Text) * Val(RetailPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    Private Sub RetailPer3rd_TextChanged(sender As Object, e As EventArgs) Handles RetailPer3rd.TextChanged
        RetailAmt3rd.Text = Val(Cost3rd.Text) * Val(RetailPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub RetailPer4th_TextChanged(sender As Object, e As EventArgs) Handles RetailPer4th.TextChanged
        RetailAmt4th.Text = Val(Cost4th.Text) * Val(RetailPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub


    ''' <summary>
    ''' Same markup formula applied to the bigger row's wholesale price.
    ''' </summary>
    Private Sub WholePerBigger_TextChanged(sender As Object, e As EventArgs) Handles WholePerBigger.TextChanged
        WholeSaleBigger.Text = Val(CostBigger.Text) * Val(WholePerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    ''' <summary>
    ''' Same wholesale markup on the 2nd row's own cost.
    ''' </summary>
    Private Sub WholePer2nd_TextChanged(sender As Object, e As EventArgs) Handles WholePer2nd.TextChanged
        WholeSale2nd.Text = Val(Cost2nd.Text) * Val(WholePer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    Private Sub WholePer3rd_TextChanged(sender As Object, e As EventArgs) Handles WholePer3rd.TextChanged
        WholeSale3rd.Text = Val(Cost3rd.Text) * Val(WholePer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub WholePer4th_TextChanged(sender As Object, e As EventArgs) Handles WholePer4th.TextChanged
        WholeSale4th.Text = Val(Cost4th.Text) * Val(WholePer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub


    ''' <summary>
    ''' Same markup formula applied to the bigger row's MRP price.
    ''' </summary>
    Private Sub MRPBPerBigger_TextChanged(sender As Object, e As EventArgs) Handles MRPBPerBigger.TextChanged
        MRPPriceBigger.Text = Val(CostBigger.Text) * Val(MRPBPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    ''' <summary>
    ''' Same MRP markup on the 2nd row's own cost.
    ''' </summary>
    Private Sub MRPBPer2nd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer2nd.TextChanged
        MRPPrice2nd.Text = Val(Cost2nd.Text) * Val(MRPBPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    Private Sub MRPBPer3rd_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer3rd.TextChanged
        MRPPrice3rd.Text = Val(Cost3rd.Text) * Val(MRPBPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub MRPBPer4th_TextChanged(sender As Object, e As EventArgs) Handles MRPBPer4th.TextChanged
        MRPPrice4th.Text = Val(Cost4th.Text) * Val(MRPBPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub

    ''' <summary>
    ''' With the status exactly "Enable", the main barcode is the prefix followed by the starting
    ''' serial plus one. For example, prefix "DF" and start "1005" give "DF1006". Any other status
    ''' uses the item name as typed, with punctuation and spaces kept.
    ''' </summary>
    Private Sub RefreshBarcode_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles RefreshBarcode.LinkClicked
        If BarcodeStatusTextBox.Text = "Enable" Then
            ' The serials table is refilled from the current connection string before the starting
            ' number is read.
            SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)

            Dim SerialNo As String
            ' Val returns a Double; assigning a whole number to a String gives its plain digits,
            ' and a non-numeric start counts as 0, giving "1".
            SerialNo = Val(BarcodeStaringTextBox.Text) + 1

            BarCodeTxt.Text = BarcodePrefixTextBox.Text & SerialNo
        Else
            BarCodeTxt.Text = ItemNameTxt.Text
        End If

    End Sub

    ''' <summary>
    ''' Each time this box gains focus, it copies the item name and barcode across and resets
    ''' manufacturer, rack, expiry and due title to fixed defaults, overwriting any earlier choice.
    ''' </summary>
    Private Sub TaxClassCmb_GotFocus(sender As Object, e As EventArgs) Handles TaxClassCmb.GotFocus
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub

    ''' <summary>
    ''' Same defaults as the tax class box, so entering either one refills all of them.
    ''' </summary>
    Private Sub CategoryCmb_GotFocus(sender As Object, e As EventArgs) Handles CategoryCmb.GotFocus
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub

    ''' <summary>
    ''' Starts the Windows on-screen keyboard from its fixed system path, then focuses the item name
    ''' so the keys go there. Each click starts it again.
    ''' </summary>
    Private Sub KBD_Btn_Click(sender As Object, e As EventArgs) Handles KBD_Btn.Click
        Process.Start("C:\Windows\System32\OSK.EXE")
        ItemNameTxt.Focus()
    End Sub

    ''' <summary>
    ''' Same keyboard launch, then focuses the main barcode box.
    ''' </summary>
    Private Sub KBD_Btn2_Click(sender As Object, e As EventArgs) Handles KBD_Btn2.Click
        Process.Start("C:\Windows\System32\OSK.EXE")
        BarCodeTxt.Focus()
    End Sub

    Private Sub KBD_Btn3_Click(sender As Object, e As EventArgs) Handles KBD_Btn3.Click
        Process.Start("C:\Windows\System32\OSK.EXE")
        SalesRateTxt.Focus()
    End Sub

    Private Sub KBD_Btn4_Click(sender As Object, e As EventArgs) Handles KBD_Btn4.Click
        Process.Start("C:\Windows\System32\OSK.EXE")
        MRPTxt.Focus()
    End Sub

    ''' <summary>
    ''' Same keyboard launch, then focuses the cost rate box.
    ''' </summary>
    Private Sub KbdBtnCost_Click(sender As Object, e As EventArgs) Handles KbdBtnCost.Click
        Process.Start("C:\Windows\System32\OSK.EXE")
        CostRateTxt.Focus()
    End Sub

    ''' <summary>
    ''' The conversion-barcode checks compare against BarCodeTxt, so after focus leaves this box
    ''' they see its value without leading or trailing spaces.
    ''' </summary>
    Private Sub BarCodeTxt_LostFocus(sender As Object, e As EventArgs) Handles BarCodeTxt.LostFocus
        BarCodeTxt.Text = BarCodeTxt.Text.Trim
    End Sub

End Class
End Namespace
