' Remembers the last-used classification values in small text files next to the executable, checks
' conversion barcodes against the database, and fills the pack-conversion rows from the item and
' its largest pack. SaveLastValue writes each combo box's text into its own one-line file, and
' OpenLastValue reads six of those files back into the same combo boxes, so the files must exist
' before a restore. The four barcode LostFocus handlers share the con2/cmd2 and con3/cmd3 fields
' and reopen them on every check. Each of those handlers clears its box when it finds a duplicate.
' The UnitName*_TextChanged handlers build each row's item name and default barcode from
' ItemNameTxt, so the item name should be entered before the pack unit names. The second row's
' prices come from the bigger row: divide by its quantity, then multiply by the second row's
' quantity.
Partial Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaving the box passes its lost-focus event, with the same sender and arguments, to
    ''' DecimalPlaceBtn_Click. The discount and tax-class handlers below do the same thing.
    ''' </summary>
    Private Sub ReOrderLevelTxt_LostFocus(sender As Object, e As EventArgs)
        DecimalPlaceBtn_Click(sender, e)

    End Sub

    Private Sub DiscountPerTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub DiscountPerTxt_LostFocus(sender As Object, e As EventArgs)
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub TaxClassCmb_LostFocus(sender As Object, e As EventArgs)
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Each of the seven blocks deletes the old file before opening it in append mode, so every
    ''' file ends up holding exactly one line: the current text of one combo box. Without the
    ''' delete, append mode would add a line on every save, and OpenLastValue only ever reads the
    ''' first line.
    ''' </summary>
    Private Sub SaveLastValue_Click(sender As Object, e As EventArgs) Handles SaveLastValue.Click
        'ModeWrite
        Dim CurDirectory As String = My.Application.Info.DirectoryPath
        ' Despite the .dll extension, the file is plain text written by a StreamWriter. These file
        ' names pair each combo box with its file and must match the names OpenLastValue reads.
        Dim NewpathSalBrow As String = CurDirectory & "\ModeOfItem.dll"
        Dim FileToDelete As String = NewpathSalBrow
        If System.IO.File.Exists(FileToDelete) Then System.IO.File.Delete(FileToDelete)
        Dim objWriter As System.IO.StreamWriter
        objWriter = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow, True)
        ' An empty combo box still writes an empty line, which OpenLastValue treats as
        ' leave-unchanged.
        objWriter.WriteLine(ItemModeCmb.Text)
        objWriter.Close()

        'UnitWrite
        Dim CurDirectory1 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow1 As String = CurDirectory1 & "\Unit.dll"
        Dim FileToDelete1 As String = NewpathSalBrow1
        If System.IO.File.Exists(FileToDelete1) Then System.IO.File.Delete(FileToDelete1)
        Dim objWriter1 As System.IO.StreamWriter
        objWriter1 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow1, True)
        objWriter1.WriteLine(UnitCmb.Text)
        objWriter1.Close()

        'ManufacturerWrite
        Dim CurDirectory2 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow2 As String = CurDirectory2 & "\Manufacturer.dll"
        Dim FileToDelete2 As String = NewpathSalBrow2
        If System.IO.File.Exists(FileToDelete2) Then System.IO.File.Delete(FileToDelete2)
        Dim objWriter2 As System.IO.StreamWriter
        objWriter2 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow2, True)
        objWriter2.WriteLine(ManufactCmb.Text)
        objWriter2.Close()

        'GroupWrite
        Dim CurDirectory3 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow3 As String = CurDirectory3 & "\Category.dll"
        Dim FileToDelete3 As String = NewpathSalBrow3
        If System.IO.File.Exists(FileToDelete3) Then System.IO.File.Delete(FileToDelete3)
        Dim objWriter3 As System.IO.StreamWriter
        objWriter3 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow3, True)
        objWriter3.WriteLine(CategoryCmb.Text)
        objWriter3.Close()

        'SubGroupWrite
        Dim CurDirectory4 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow4 As String = CurDirectory4 & "\Rack.dll"
        Dim FileToDelete4 As String = NewpathSalBrow4
        If System.IO.File.Exists(FileToDelete4) Then System.IO.File.Delete(FileToDelete4)
        Dim objWriter4 As System.IO.StreamWriter
        objWriter4 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow4, True)
        objWriter4.WriteLine(RackCmb.Text)
        objWriter4.Close()

        'TaxClassWrite
        Dim CurDirectory5 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow5 As String = CurDirectory5 & "\TaxClass.dll"
        Dim FileToDelete5 As String = NewpathSalBrow5
        If System.IO.File.Exists(FileToDelete5) Then System.IO.File.Delete(FileToDelete5)
        Dim objWriter5 As System.IO.StreamWriter
        objWriter5 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow5, True)
        objWriter5.WriteLine(TaxClassCmb.Text)
        objWriter5.Close()

        'ExpiryDT
        Dim CurDirectory6 As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow6 As String = CurDirectory6 & "\ExpiryDT.dll"
        Dim FileToDelete6 As String = NewpathSalBrow6
        If System.IO.File.Exists(FileToDelete6) Then System.IO.File.Delete(FileToDelete6)
        Dim objWriter6 As System.IO.StreamWriter
        objWriter6 = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow6, True)
        objWriter6.WriteLine(ExpiryCmb.Text)
        objWriter6.Close()
    End Sub

    ''' <summary>
    ''' Restores six values: unit, manufacturer, category, rack, tax class and expiry. The item-mode
    ''' file written by SaveLastValue is not read here. OpenTextFileReader throws if a file is
    ''' missing, so SaveLastValue must have run in this directory first. An exception part way
    ''' through leaves the earlier combo boxes already filled.
    ''' </summary>
    Private Sub OpenLastValue_Click(sender As Object, e As EventArgs)
        'UnitRead
        Dim CurDirectory1 As String = My.Application.Info.DirectoryPath
        Dim Newpath1 As String = CurDirectory1 & "\Unit.dll"
        Dim objReader1 As System.IO.StreamReader
        objReader1 = My.Computer.FileSystem.OpenTextFileReader(Newpath1)
        Dim strLine1 As String = objReader1.ReadLine
        ' ReadLine returns Nothing for an empty file, and VB string comparison treats Nothing as
        ' equal to "". So both an empty file and an empty first line fall into the first case and
        ' keep the combo box's current text.
        Select Case strLine1
            Case ""
            ' A saved 'Unit Conversion' is skipped just like an empty line, leaving the unit combo
            ' as it is. Only the unit block has this extra exception.
            Case "Unit Conversion"
            Case Else
                UnitCmb.Text = strLine1
        End Select
        objReader1.Close()

        'ManufacturerRead
        Dim CurDirectory2 As String = My.Application.Info.DirectoryPath
        ' Uses CurDirectory1, which holds the same application directory as CurDirectory2, so the
        ' resulting path is the same.
        Dim Newpath2 As String = CurDirectory1 & "\Manufacturer.dll"
        Dim objReader2 As System.IO.StreamReader
        objReader2 = My.Computer.FileSystem.OpenTextFileReader(Newpath2)
        Dim strLine2 As String = objReader2.ReadLine
        Select Case strLine2
            Case ""
            Case Else
                ManufactCmb.Text = strLine2
        End Select
        objReader2.Close()

        'GroupRead
        Dim CurDirectory3 As String = My.Application.Info.DirectoryPath
        Dim Newpath3 As String = CurDirectory3 & "\Category.dll"
        Dim objReader3 As System.IO.StreamReader
        objReader3 = My.Computer.FileSystem.OpenTextFileReader(Newpath3)
        Dim strLine3 As String = objReader3.ReadLine
        Select Case strLine3
            Case ""
            Case Else
                CategoryCmb.Text = strLine3
        End Select
        objReader3.Close()

        'SubGroupRead
        Dim CurDirectory4 As String = My.Application.Info.DirectoryPath
        Dim Newpath4 As String = CurDirectory4 & "\Rack.dll"
        Dim objReader4 As System.IO.StreamReader
        objReader4 = My.Computer.FileSystem.OpenTextFileReader(Newpath4)
        Dim strLine4 As String = objReader4.ReadLine
        Select Case strLine4
            Case ""
            Case Else
                RackCmb.Text = strLine4
        End Select
        objReader4.Close()

        'TaxClassRead
        Dim CurDirectory5 As String = My.Application.Info.DirectoryPath
        Dim Newpath5 As String = CurDirectory5 & "\TaxClass.dll"
        Dim objReader5 As System.IO.StreamReader
        objReader5 = My.Computer.FileSystem.OpenTextFileReader(Newpath5)
        Dim strLine5 As String = objReader5.ReadLine
        Select Case strLine5
            Case ""
            Case Else
                TaxClassCmb.Text = strLine5
        End Select
        objReader5.Close()

        'ExpiryDT
        Dim CurDirectory6 As String = My.Application.Info.DirectoryPath
        Dim Newpath6 As String = CurDirectory6 & "\ExpiryDT.dll"
        Dim objReader6 As System.IO.StreamReader
        objReader6 = My.Computer.FileSystem.OpenTextFileReader(Newpath6)
        Dim strLine6 As String = objReader6.ReadLine
        Select Case strLine6
            Case ""
            Case Else
                ExpiryCmb.Text = strLine6
        End Select
        objReader6.Close()
    End Sub

    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Puts a fixed literal text into the shared message form's label and shows that form above
        ' other windows.
        MsgForm.MsgLabel.Text = "Me.MessageTxt.Text"
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub

    Private Sub CategoryCmb_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CategoryCmb_LostFocus(sender As Object, e As EventArgs)
        ' When the company tax type on the main MDI form reads GST, leaving the category box
        ' copies the category's default tax class into TaxClassCmb. This overwrites any tax class
        ' picked earlier. For any other tax type the tax class is left alone.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text
        End If
    End Sub

    Private Sub NewSectionBtn_Click(sender As Object, e As EventArgs)
        NewSection.Show()
        NewSection.TopMost = True
    End Sub

    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs)
        ' Val returns 0 for blank or non-numeric text, so the reminder flag is only touched when a
        ' nonzero number is typed. For example, '0', '' and 'abc' all exit here.
        If Val(Me.SrvReminderTxt.Text) = 0.0 Then Exit Sub
        ' The title checks are separate Ifs over distinct values, so at most one applies. Next
        ' Service, AMC Expiry and Insurance Expiry turn the reminder on, while a blank title or
        ' Warranty Till turns it off. Any other title leaves the checkbox as it is. Example:
        ' typing '30' with 'AMC Expiry' selected checks it.
        If Me.DueTittleCmb.Text = "" Then
            Me.ReminderChk.Checked = False
        End If
        If Me.DueTittleCmb.Text = "Next Service" Then
            Me.ReminderChk.Checked = True
        End If
        If Me.DueTittleCmb.Text = "Warranty Till" Then
            Me.ReminderChk.Checked = False
        End If
        If Me.DueTittleCmb.Text = "AMC Expiry" Then
            Me.ReminderChk.Checked = True
        End If
        If Me.DueTittleCmb.Text = "Insurance Expiry" Then
            Me.ReminderChk.Checked = True
        End If
    End Sub

    Private Sub ItemNameTxt_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub ItemNameTxt_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub ItemNameTxt_LostFocus(sender As Object, e As EventArgs)
        ' Trimming when focus leaves keeps leading and trailing spaces out of the row names and
        ' default barcodes that the UnitName*_TextChanged handlers build from ItemNameTxt.
        Me.ItemNameTxt.Text = Me.ItemNameTxt.Text.Trim
    End Sub

    Private Sub UnitCmb_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' The conversion panel shows only for the exact text 'Unit Conversion'. Choosing any other
        ' unit hides it again.
        If UnitCmb.Text = "Unit Conversion" Then
            ConversionPnl.Visible = True
        Else
            ConversionPnl.Visible = False
        End If
    End Sub

    Private Sub MoreConverChk_CheckedChanged(sender As Object, e As EventArgs)
        ' The extra conversion rows' panel follows the checkbox: visible while checked, hidden
        ' otherwise.
        If MoreConverChk.Checked = True Then
            MoreConvPnl.Visible = True
        Else
            MoreConvPnl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Validates a conversion barcode in three steps: it must not already be a conversion barcode
    ''' in UnitConvertionHead, must not already be an item barcode in ItemHeadTbl, and must not
    ''' equal this item's own BarCodeTxt. A failed step shows MsgForm and clears the box, and the
    ''' cleared text makes every later step skip.
    ''' </summary>
    Private Sub BarcodeBigger_LostFocus(sender As Object, e As EventArgs)
        If BarcodeBigger.Text <> "" Then
            Dim Barcode As String
            Dim DR2 As System.Data.SqlClient.SqlDataReader
            'Barcode Check
            con2.ConnectionString = Form1.DTConText.Text
            ' con2 is a shared field. Closing it first lets Open succeed even if another handler
            ' left it open, because opening an already open connection raises an exception. The
            ' connection string is reassigned from Form1.DTConText every time.
            If con2.State = ConnectionState.Open Then con2.Close()
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode"
            cmd2.Parameters.AddWithValue("@Barcode", BarcodeBigger.Text)
            cmd2.ExecuteNonQuery()
            DR2 = cmd2.ExecuteReader
            ' Barcode stays Nothing when no row matches, and VB compares Nothing as "". Since the
            ' box is not empty, it can't equal Barcode, so the Else branch runs. Example: if
            ' '8901' is found, Barcode becomes '8901' and the duplicate message appears.
            If DR2.Read Then
                Barcode = DR2.Item(0).ToString
            End If
            con2.Close()

            If BarcodeBigger.Text = Barcode Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                BarcodeBigger.Text = ""
            Else
                ' The item table is queried only when the barcode was not found among conversions.
                ' A barcode present in both tables therefore gets only the unit-conversion
                ' message.
                Dim Barcode1 As String
                'Barcode Check
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode"
                cmd3.Parameters.AddWithValue("@Barcode", BarcodeBigger.Text)
                cmd3.ExecuteNonQuery()
                Dim DR3 As System.Data.SqlClient.SqlDataReader = cmd3.ExecuteReader
                If DR3.Read Then
                    Barcode1 = DR3.Item(0).ToString
                End If
                con3.Close()

                If BarcodeBigger.Text = Barcode1 Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    BarcodeBigger.Text = ""
                End If
            End If

            ' Runs after either branch. The non-empty test skips it once a duplicate has cleared
            ' the box, so each check shows at most one message.
            If BarcodeBigger.Text <> "" AndAlso BarCodeTxt.Text = BarcodeBigger.Text Then
                MsgForm.MsgLabel.Text = "Item barcode and conversion barcode are same"
                MsgForm.Show()
                MsgForm.TopMost = True
                BarcodeBigger.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three checks as BarcodeBigger_LostFocus, applied to the second pack row's barcode with
    ''' the shared con2 and con3 connections.
    ''' </summary>
    Private Sub Barcode2nd_LostFocus(sender As Object, e As EventArgs)
        If Barcode2nd.Text <> "" Then
            Dim Barcode As String
            Dim DR2 As System.Data.SqlClient.SqlDataReader
            'Barcode Check
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then con2.Close()
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode"
            cmd2.Parameters.AddWithValue("@Barcode", Barcode2nd.Text)
            cmd2.ExecuteNonQuery()
            DR2 = cmd2.ExecuteReader
            If DR2.Read Then
                Barcode = DR2.Item(0).ToString
            End If
            con2.Close()

            If Barcode2nd.Text = Barcode Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode2nd.Text = ""
            Else
                Dim Barcode1 As String
                'Barcode Check
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode"
                cmd3.Parameters.AddWithValue("@Barcode", Barcode2nd.Text)
                cmd3.ExecuteNonQuery()
                Dim DR3 As System.Data.SqlClient.SqlDataReader = cmd3.ExecuteReader
                If DR3.Read Then
                    Barcode1 = DR3.Item(0).ToString
                End If
                con3.Close()

                If Barcode2nd.Text = Barcode1 Then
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
    ''' Same three checks as BarcodeBigger_LostFocus, applied to the third pack row's barcode.
    ''' </summary>
    Private Sub Barcode3rd_LostFocus(sender As Object, e As EventArgs)
        If Barcode3rd.Text <> "" Then
            Dim Barcode As String
            Dim DR2 As System.Data.SqlClient.SqlDataReader
            'Barcode Check
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then con2.Close()
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode"
            cmd2.Parameters.AddWithValue("@Barcode", Barcode3rd.Text)
            cmd2.ExecuteNonQuery()
            DR2 = cmd2.ExecuteReader
            If DR2.Read Then
                Barcode = DR2.Item(0).ToString
            End If
            con2.Close()

            If Barcode3rd.Text = Barcode Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode3rd.Text = ""
            Else
                Dim Barcode1 As String
                'Barcode Check
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode"
                cmd3.Parameters.AddWithValue("@Barcode", Barcode3rd.Text)
                cmd3.ExecuteNonQuery()
                Dim DR3 As System.Data.SqlClient.SqlDataReader = cmd3.ExecuteReader
                If DR3.Read Then
                    Barcode1 = DR3.Item(0).ToString
                End If
                con3.Close()

                If Barcode3rd.Text = Barcode1 Then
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
    ''' Same three checks as BarcodeBigger_LostFocus, applied to the fourth pack row's barcode.
    ''' </summary>
    Private Sub Barcode4th_LostFocus(sender As Object, e As EventArgs)
        If Barcode4th.Text <> "" Then
            Dim Barcode As String
            Dim DR2 As System.Data.SqlClient.SqlDataReader
            'Barcode Check
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then con2.Close()
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode"
            cmd2.Parameters.AddWithValue("@Barcode", Barcode4th.Text)
            cmd2.ExecuteNonQuery()
            DR2 = cmd2.ExecuteReader
            If DR2.Read Then
                Barcode = DR2.Item(0).ToString
            End If
            con2.Close()

            If Barcode4th.Text = Barcode Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
                Barcode4th.Text = ""
            Else
                Dim Barcode1 As String
                'Barcode Check
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then con3.Close()
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode"
                cmd3.Parameters.AddWithValue("@Barcode", Barcode4th.Text)
                cmd3.ExecuteNonQuery()
                Dim DR3 As System.Data.SqlClient.SqlDataReader = cmd3.ExecuteReader
                If DR3.Read Then
                    Barcode1 = DR3.Item(0).ToString
                End If
                con3.Close()

                If Barcode4th.Text = Barcode1 Then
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

    Private Sub UnitNameBigger_TextChanged(sender As Object, e As EventArgs)
        ' The bigger row's display name is rebuilt on every change as the item name, a space and
        ' the unit name. For example, 'Milk' and 'Box' give 'Milk Box'.
        ItemNameBigger.Text = ItemNameTxt.Text & " " & UnitNameBigger.Text
        ' A default barcode is generated only while the box is empty, so it reflects the unit name
        ' at its first change. Typing 'Box' after the item 'Milk' yields 'MilkB' from the first
        ' keystroke. Later edits keep that barcode unless the box is cleared.
        If BarcodeBigger.Text = "" Then
            BarcodeBigger.Text = ItemNameTxt.Text & " " & UnitNameBigger.Text

            'Remove UnWanted Character
            Dim i As Integer, Char1 As String, First As String
            First = BarcodeBigger.Text
            Char1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For i = 1 To Len(First)
                If InStr(Char1, Mid$(First, i, 1)) Then
                    Mid$(First, i, 1) = " "
                End If
            Next
            BarcodeBigger.Text = First
            BarcodeBigger.Text = BarcodeBigger.Text.Replace(" ", "")
        End If

        ' Blank price boxes get a visible 0 so the row never shows an empty amount. Values already
        ' typed are kept.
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

    Private Sub UnitName2nd_TextChanged(sender As Object, e As EventArgs)
        ' Same name building, default barcode generation and zero-filling as
        ' UnitNameBigger_TextChanged, for the second row.
        ItemName2nd.Text = ItemNameTxt.Text & " " & UnitName2nd.Text
        If Barcode2nd.Text = "" Then
            Barcode2nd.Text = ItemNameTxt.Text & " " & UnitName2nd.Text

            'Remove UnWanted Character
            Dim i As Integer, Char1 As String, First As String
            First = Barcode2nd.Text
            Char1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For i = 1 To Len(First)
                If InStr(Char1, Mid$(First, i, 1)) Then
                    Mid$(First, i, 1) = " "
                End If
            Next
            Barcode2nd.Text = First
            Barcode2nd.Text = Barcode2nd.Text.Replace(" ", "")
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

    Private Sub UnitName3rd_TextChanged(sender As Object, e As EventArgs)
        ' Same name building, default barcode generation and zero-filling as
        ' UnitNameBigger_TextChanged, for the third row.
        ItemName3rd.Text = ItemNameTxt.Text & " " & UnitName3rd.Text
        If Barcode3rd.Text = "" Then
            Barcode3rd.Text = ItemNameTxt.Text & " " & UnitName3rd.Text

            'Remove UnWanted Character
            Dim i As Integer, Char1 As String, First As String
            First = Barcode3rd.Text
            Char1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For i = 1 To Len(First)
                If InStr(Char1, Mid$(First, i, 1)) Then
                    Mid$(First, i, 1) = " "
                End If
            Next
            Barcode3rd.Text = First
            Barcode3rd.Text = Barcode3rd.Text.Replace(" ", "")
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

    Private Sub UnitName4th_TextChanged(sender As Object, e As EventArgs)
        ' Same name building, default barcode generation and zero-filling as
        ' UnitNameBigger_TextChanged, for the fourth row.
        ItemName4th.Text = ItemNameTxt.Text & " " & UnitName4th.Text
        If Barcode4th.Text = "" Then
            Barcode4th.Text = ItemNameTxt.Text & " " & UnitName4th.Text

            'Remove UnWanted Character
            Dim i As Integer, Char1 As String, First As String
            First = Barcode4th.Text
            Char1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For i = 1 To Len(First)
                If InStr(Char1, Mid$(First, i, 1)) Then
                    Mid$(First, i, 1) = " "
                End If
            Next
            Barcode4th.Text = First
            Barcode4th.Text = Barcode4th.Text.Replace(" ", "")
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
    ''' Entering the second row's unit name pre-fills it from ConvUnitBigger and resets the row to
    ''' one unit, priced per single unit of the bigger pack. Example: CostBigger 120 and QtyBigger
    ''' 12 give Cost2nd 10.
    ''' </summary>
    Private Sub UnitName2nd_GotFocus(sender As Object, e As EventArgs)
        ' Assigning the unit name can raise UnitName2nd_TextChanged, which then builds ItemName2nd
        ' and may generate Barcode2nd.
        UnitName2nd.Text = ConvUnitBigger.Text

        ' Setting Qty2nd to 1 can raise Qty2nd_TextChanged, which computes the same per-unit
        ' prices; the lines below then set them again directly. The integer 1 becomes the string
        ' '1' through implicit conversion.
        Qty2nd.Text = 1
        ' Val returns Doubles and / is floating-point division. A blank or zero QtyBigger
        ' therefore raises no error but puts an infinite or NaN result into the price box.
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text)
    End Sub

    Private Sub Qty2nd_TextChanged(sender As Object, e As EventArgs)
        ' Scales each bigger-row price to Qty2nd units as price / QtyBigger * Qty2nd. Example:
        ' CostBigger 120, QtyBigger 12 and Qty2nd 3 give Cost2nd 30. A blank or non-numeric Qty2nd
        ' gives 0.
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub
End Class
