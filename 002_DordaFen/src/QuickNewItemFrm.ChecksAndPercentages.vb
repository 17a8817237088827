' 001's field checks, price percentages and last-value buttons of QuickNewItemFrm
' (001_DordaFen/src/QuickNewItemFrm.OlderFieldChecks.vb and .OlderPackUnits.vb), brought into the
' built 002 copy as a piece of the partial class. The handlers that 001 left unjoined are joined to
' the 002 form's controls by their Handles clauses.
Namespace Global.DordaFen
Partial Class QuickNewItemFrm
    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged
    End Sub

    Private Sub ItemNameDefLangTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.TextChanged
    End Sub

    ''' <summary>
    ''' Strips a fixed set of characters, given by character code, from the item code each time it
    ''' changes, then warns when the result is 100 characters or longer. The warning does not
    ''' shorten the text. It only shows MsgForm on top and puts focus back in the box. This handler
    ''' also runs when other handlers in this class assign ItemCodeTxt.Text, such as the copy from
    ''' BarCodeTxt in SalesRateTxt_TextChanged and MRPTxt_TextChanged, so copied barcodes are
    ''' filtered the same way.
    ''' </summary>
    Private Sub ItemCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemCodeTxt.TextChanged

        ' Replace with an empty string deletes every occurrence, so a five-character code holding
        ' two of the listed characters ends with three.
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(34), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(39), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(33), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(37), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(42), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(96), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(43), "")

        Dim x As Integer = ItemCodeTxt.Text.Length

        ' Fires from 100 characters up: 99 characters pass silently and 100 show the message.
        ' Nothing is cut, so the text stays as typed.
        If x > 99 Then

            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True
            ItemCodeTxt.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Same filtering and length check as ItemCodeTxt_TextChanged, with one more character code
    ''' removed. The barcode loses everything the item code loses, so a barcode filtered here passes
    ''' the item code filter unchanged when the rate handlers copy it into ItemCodeTxt.
    ''' </summary>
    Private Sub BarCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles BarCodeTxt.TextChanged

        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(34), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(39), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(33), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(37), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(42), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(96), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(43), "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace(Chr(45), "")

        Dim x As Integer = BarCodeTxt.Text.Length

        If x > 99 Then

            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True
            BarCodeTxt.Focus()

        End If

    End Sub

    ''' <summary>
    ''' MousePosition is in screen coordinates, which ContextMenuStrip.Show(x, y) expects, so the
    ''' menu opens at the cursor wherever the button sits.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click

        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)

    End Sub

    Private Sub ItemCodePartNoSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemCodePartNoSettingsToolStripMenuItem.Click

        ItemCodeAutoGenSettingsFrm.Show()
        ItemCodeAutoGenSettingsFrm.TopMost = True

    End Sub

    Private Sub BarcodeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeSettingsToolStripMenuItem.Click

        BarCodeAutoGenSettingsFrm.Show()
        BarCodeAutoGenSettingsFrm.TopMost = True

    End Sub

    ''' <summary>
    ''' TopMost is set before Show here, the reverse of the other menu handlers, and this form
    ''' closes right after the import form is shown.
    ''' </summary>
    Private Sub ItemProductListImportFromExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemProductListImportFromExcelToolStripMenuItem.Click

        ExcelImportFrm.TopMost = True
        ExcelImportFrm.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Recomputes the sales rate as cost plus the given percentage of cost. Example: cost 200 and
    ''' percentage 25 give 200 * 25 / 100 = 50, and SalesRateTxt becomes 250. Val reads the leading
    ''' number of each text, so empty or non-numeric input counts as 0. A cost of 0 leaves the sales
    ''' rate as it is. A percentage of 0 sets it to 0 rather than to the cost.
    ''' </summary>
    Private Sub srpercentage_TextChanged(sender As Object, e As EventArgs) Handles srpercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(srpercentage.Text) = 0 Then
                SalesRateTxt.Text = 0
            Else
                ' The product is held as a String and read back with Val before adding, so the
                ' line below adds two numbers.
                Dim saleP As String = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                ' Assigning the sum raises SalesRateTxt_TextChanged, which overwrites ItemCodeTxt,
                ' ItemNameDefLangTxt and four combo boxes.
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(saleP)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as srpercentage_TextChanged, applied to the wholesale rate: cost 80 with 10
    ''' percent gives 8, and WholeSaleRateTxt becomes 88. A cost of 0 changes nothing and a
    ''' percentage of 0 writes 0.
    ''' </summary>
    Private Sub wsrpercentage_TextChanged(sender As Object, e As EventArgs) Handles wsrpercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(wsrpercentage.Text) = 0 Then
                WholeSaleRateTxt.Text = 0
            Else
                Dim WholeSalePnew As String = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(WholeSalePnew)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same cost-plus-percentage rule for MRPTxt. As with the sales rate, the write raises
    ''' MRPTxt_TextChanged and its field resets.
    ''' </summary>
    Private Sub mrppercentage_TextChanged(sender As Object, e As EventArgs) Handles mrppercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(mrppercentage.Text) = 0 Then
                MRPTxt.Text = 0
            Else
                Dim MRPNew As String = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(MRPNew)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Minimum rate by the same rule, e.g. cost 50 with 4 percent gives 52. A 0 percentage writes
    ''' 0, and a 0 cost leaves MinRateTxt alone.
    ''' </summary>
    Private Sub minratepercentage_TextChanged(sender As Object, e As EventArgs) Handles minratepercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(minratepercentage.Text) = 0 Then
                MinRateTxt.Text = 0
            Else
                Dim minNew As String = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(minNew)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Maximum rate by the same rule: cost 50 with 40 percent gives 70.
    ''' </summary>
    Private Sub maxratepercentage_TextChanged(sender As Object, e As EventArgs) Handles maxratepercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(maxratepercentage.Text) = 0 Then
                MaxRateTxt.Text = 0
            Else
                Dim maxNew As String = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(maxNew)
            End If

        End If
    End Sub

    ''' <summary>
    ''' When the cost changes, re-derives each of the five rates whose percentage box holds a
    ''' nonzero number, using the same cost-plus-percentage formula as the percentage handlers.
    ''' Unlike those handlers, a zero percentage here leaves its rate untouched instead of writing
    ''' 0, and a zero cost changes nothing. DecimalPlaceBtn_Click rewrites CostRateTxt, so
    ''' reformatting the cost also runs this recalculation.
    ''' </summary>
    Private Sub CostRateTxt_TextChanged(sender As Object, e As EventArgs) Handles CostRateTxt.TextChanged

        If Val(CostRateTxt.Text) = 0 Then

        Else

            ' Example: cost 120 with sales percentage 15 and wholesale percentage 0 sets
            ' SalesRateTxt to 138 and keeps whatever WholeSaleRateTxt already holds.
            If Val(srpercentage.Text) = 0 Then
            Else
                Dim saleP As String = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(saleP)
            End If

            If Val(wsrpercentage.Text) = 0 Then

            Else
                Dim WholeSalePnew As String = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(WholeSalePnew)
            End If

            If Val(mrppercentage.Text) = 0 Then

            Else
                Dim MRPNew As String = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(MRPNew)
            End If

            If Val(minratepercentage.Text) = 0 Then

            Else
                Dim minNew As String = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(minNew)
            End If

            If Val(maxratepercentage.Text) = 0 Then

            Else
                Dim maxNew As String = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(maxNew)
            End If

        End If

    End Sub

    Private Sub AutoPricePercentageSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoPricePercentageSettingsToolStripMenuItem.Click

        PricePercentageSettingsFrm.TopMost = True
        PricePercentageSettingsFrm.Show()

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached to an event with AddHandler. When it
    ''' runs, it reformats all the numeric boxes.
    ''' </summary>
    Private Sub TaxClassCmb_SelectedIndexChanged(sender As Object, e As EventArgs)

        Call DecimalPlaceBtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Formats the tax percentages, the cost, the four derived rates and the discount with the
    ''' number format held in MdiMainFrm.ComDesimalPlsTextBox, skipping any box that is empty. Each
    ''' box goes through CDbl, so a non-empty box whose text is not a number, such as 12a, makes
    ''' CDbl throw InvalidCastException, and the boxes after it stay unformatted. Every LostFocus
    ''' handler in this class calls it, so leaving any of those fields reformats every listed box.
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        Dim s As String
        ' Builds a composite format string around the main form's format. If that box holds N2,
        ' the string is {0:N2}, and in a culture with comma grouping 1234.5 becomes 1,234.50.
        s = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        If PurchaseVATPerTextBox.Text <> "" Then
            PurchaseVATPerTextBox.Text = String.Format(s, CDbl(PurchaseVATPerTextBox.Text))
            ' Dropping commas removes group separators that a format such as N2 adds, leaving
            ' 1234.50, which CDbl reads back on the next pass.
            PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", String.Empty)
        End If
        If SalesVatPerTextBox.Text <> "" Then
            SalesVatPerTextBox.Text = String.Format(s, CDbl(SalesVatPerTextBox.Text))
            SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", String.Empty)
        End If

        If SGSTPerTextBox.Text <> "" Then
            SGSTPerTextBox.Text = String.Format(s, CDbl(SGSTPerTextBox.Text))
            SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", String.Empty)
        End If

        If CGSTPerTextBox.Text <> "" Then
            CGSTPerTextBox.Text = String.Format(s, CDbl(CGSTPerTextBox.Text))
            CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", String.Empty)
        End If
        If IGSTPerTextBox.Text <> "" Then
            IGSTPerTextBox.Text = String.Format(s, CDbl(IGSTPerTextBox.Text))
            IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", String.Empty)
        End If

        If CessPerTextBox.Text <> "" Then
            CessPerTextBox.Text = String.Format(s, CDbl(CessPerTextBox.Text))
            CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", String.Empty)
        End If

        ' Writing the cost raises CostRateTxt_TextChanged, which re-derives the rates from the
        ' formatted cost before the blocks below format those rates in turn. Moving this block
        ' after them would leave rates built from the new cost unformatted.
        If CostRateTxt.Text <> "" Then
            CostRateTxt.Text = String.Format(s, CDbl(CostRateTxt.Text))
            CostRateTxt.Text = CostRateTxt.Text.Replace(",", String.Empty)
        End If
        ' Writing SalesRateTxt, and MRPTxt below, also raises their TextChanged handlers with the
        ' field resets they carry.
        If SalesRateTxt.Text <> "" Then
            SalesRateTxt.Text = String.Format(s, CDbl(SalesRateTxt.Text))
            SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", String.Empty)
        End If
        If WholeSaleRateTxt.Text <> "" Then
            WholeSaleRateTxt.Text = String.Format(s, CDbl(WholeSaleRateTxt.Text))
            WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", String.Empty)
        End If
        If MRPTxt.Text <> "" Then
            MRPTxt.Text = String.Format(s, CDbl(MRPTxt.Text))
            MRPTxt.Text = MRPTxt.Text.Replace(",", String.Empty)
        End If
        If MinRateTxt.Text <> "" Then
            MinRateTxt.Text = String.Format(s, CDbl(MinRateTxt.Text))
            MinRateTxt.Text = MinRateTxt.Text.Replace(",", String.Empty)
        End If
        If MaxRateTxt.Text <> "" Then
            MaxRateTxt.Text = String.Format(s, CDbl(MaxRateTxt.Text))
            MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", String.Empty)
        End If
        If DiscountPerTxt.Text <> "" Then
            DiscountPerTxt.Text = String.Format(s, CDbl(DiscountPerTxt.Text))
            DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", String.Empty)
        End If

    End Sub

    ''' <summary>
    ''' Reformats when focus leaves the cost box, after CostRateTxt_TextChanged has already updated
    ''' the rates during typing.
    ''' </summary>
    Private Sub CostRateTxt_LostFocus(sender As Object, e As EventArgs) Handles CostRateTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Any change to the sales rate copies the item name into the default-language name, replaces
    ''' the item code with the barcode, and sets the manufacturer, rack, expiry and due-title combos
    ''' to fixed values. This includes a typed change and a write from a percentage handler or from
    ''' reformatting. An item code typed before the sales rate is lost once the rate changes.
    ''' </summary>
    Private Sub SalesRateTxt_TextChanged(sender As Object, e As EventArgs) Handles SalesRateTxt.TextChanged
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ' This write runs ItemCodeTxt_TextChanged, which filters the copied barcode and checks its
        ' length.
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        ' Nill matches none of the titles in SrvReminderTxt_TextChanged, so ReminderChk keeps its
        ' state after this reset.
        DueTittleCmb.Text = "Nill"
    End Sub

    Private Sub SalesRateTxt_LostFocus(sender As Object, e As EventArgs) Handles SalesRateTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub WholeSaleRateTxt_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.TextChanged

    End Sub

    Private Sub WholeSaleRateTxt_LostFocus(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same resets as SalesRateTxt_TextChanged, raised by any change to MRPTxt, including writes
    ''' from mrppercentage_TextChanged, CostRateTxt_TextChanged and DecimalPlaceBtn_Click.
    ''' </summary>
    Private Sub MRPTxt_TextChanged(sender As Object, e As EventArgs) Handles MRPTxt.TextChanged
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub

    Private Sub MRPTxt_LostFocus(sender As Object, e As EventArgs) Handles MRPTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MinRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MinRateTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MaxRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MaxRateTxt.LostFocus
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub ReOrderLevelTxt_TextChanged(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.TextChanged

    End Sub
    ''' <summary>
    ''' ReOrderLevelTxt is not among the formatted boxes, but leaving it still reformats all the
    ''' others.
    ''' </summary>
    Private Sub ReOrderLevelTxt_LostFocus(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)

    End Sub

    Private Sub DiscountPerTxt_TextChanged(sender As Object, e As EventArgs) Handles DiscountPerTxt.TextChanged

    End Sub

    Private Sub DiscountPerTxt_LostFocus(sender As Object, e As EventArgs) Handles DiscountPerTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Leaving the tax class combo reformats all listed boxes, including the six tax percentage
    ''' boxes.
    ''' </summary>
    Private Sub TaxClassCmb_LostFocus(sender As Object, e As EventArgs) Handles TaxClassCmb.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stores the current text of seven combo boxes, one per file, in the application folder, so
    ''' that OpenLastValue_Click can put six of them back later. Each file holds a single line, the
    ''' combo text, and carries a .dll extension although its content is plain text. The blocks run
    ''' in order, so if one write fails, the files before it are already replaced and those after it
    ''' keep their old values.
    ''' </summary>
    Private Sub SaveLastValue_Click(sender As Object, e As EventArgs) Handles SaveLastValue.Click
        'ModeWrite
        Dim CurDirectory As String = My.Application.Info.DirectoryPath
        Dim NewpathSalBrow As String = CurDirectory & "\ModeOfItem.dll"
        Dim FileToDelete As String = NewpathSalBrow
        ' Deleting first makes the append-mode writer below start an empty file, so each file ends
        ' with just the current value instead of a growing list.
        If System.IO.File.Exists(FileToDelete) Then System.IO.File.Delete(FileToDelete)
        Dim objWriter As System.IO.StreamWriter
        objWriter = My.Computer.FileSystem.OpenTextFileWriter(NewpathSalBrow, True)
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
    ''' Reads back the values SaveLastValue_Click wrote for unit, manufacturer, category, rack, tax
    ''' class and expiry. ModeOfItem.dll is not read here, so the item mode keeps its current value.
    ''' OpenTextFileReader throws FileNotFoundException when a file is absent, so pressing this
    ''' before any save stops at the first missing file, with earlier combos already set.
    ''' </summary>
    Private Sub OpenLastValue_Click(sender As Object, e As EventArgs) Handles OpenLastValue.Click
        'UnitRead
        Dim CurDirectory1 As String = My.Application.Info.DirectoryPath
        Dim Newpath1 As String = CurDirectory1 & "\Unit.dll"
        Dim objReader1 As System.IO.StreamReader
        objReader1 = My.Computer.FileSystem.OpenTextFileReader(Newpath1)
        Dim strLine1 As String = objReader1.ReadLine
        ' ReadLine returns Nothing on an empty file. VB string comparison treats Nothing as equal
        ' to "", so the first Case catches it and the combo keeps its text.
        Select Case strLine1
            Case ""
            ' Unit Conversion is not restored, so the saved unit applies only when it names some
            ' other unit.
            Case "Unit Conversion"
            Case Else
                UnitCmb.Text = strLine1
        End Select
        objReader1.Close()

        'ManufacturerRead
        Dim CurDirectory2 As String = My.Application.Info.DirectoryPath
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

    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortKeysToolStripMenuItem.Click
        MsgForm.MsgLabel.Text = "Me.MessageTxt.Text"
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub

    Private Sub CategoryCmb_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' When the main form's tax type reads GST, leaving the category fills the tax class from
    ''' CategoryDefTaxClassTextBox. Any other tax type leaves the tax class as chosen.
    ''' </summary>
    Private Sub CategoryCmb_LostFocus(sender As Object, e As EventArgs) Handles CategoryCmb.LostFocus
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text
        End If
    End Sub

    Private Sub NewSectionBtn_Click(sender As Object, e As EventArgs) Handles NewSectionBtn.Click
        NewSection.Show()
        NewSection.TopMost = True
    End Sub

    ''' <summary>
    ''' Sets the reminder check from the due title whenever the reminder number changes. A value
    ''' that Val reads as 0, including empty text or text starting with a letter, exits at once.
    ''' Next Service, AMC Expiry and Insurance Expiry check the box, while an empty title and
    ''' Warranty Till clear it. Any other title, such as Nill set by the rate handlers, leaves it
    ''' unchanged. Example: 30 with Warranty Till clears the box, while 30 with Nill keeps it as it
    ''' was.
    ''' </summary>
    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs) Handles SrvReminderTxt.TextChanged
        If Val(Me.SrvReminderTxt.Text) = 0.0 Then Exit Sub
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

    Private Sub ItemNameTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles ItemNameTxt.KeyDown

    End Sub

    Private Sub ItemNameTxt_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Trimming on exit removes leading and trailing spaces, so a later sales rate or MRP change
    ''' copies the trimmed name into ItemNameDefLangTxt.
    ''' </summary>
    Private Sub ItemNameTxt_LostFocus(sender As Object, e As EventArgs) Handles ItemNameTxt.LostFocus
        Me.ItemNameTxt.Text = Me.ItemNameTxt.Text.Trim
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it acts only when attached with AddHandler. The panel shows only
    ''' for the exact text Unit Conversion, the value OpenLastValue_Click does not restore.
    ''' </summary>
    Private Sub UnitCmb_SelectedIndexChanged(sender As Object, e As EventArgs)
        If UnitCmb.Text = "Unit Conversion" Then
            ConversionPnl.Visible = True
        Else
            ConversionPnl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Also has no Handles clause. When attached, it makes MoreConvPnl visible exactly while the
    ''' box is checked.
    ''' </summary>
    Private Sub MoreConverChk_CheckedChanged(sender As Object, e As EventArgs)
        If MoreConverChk.Checked = True Then
            MoreConvPnl.Visible = True
        Else
            MoreConvPnl.Visible = False
        End If
    End Sub
End Class
End Namespace
