' Handles the field-level behaviour of the quick new-item form. Empty item code, barcode and
' alternate-language name boxes are filled in when they gain focus. Disallowed characters are
' stripped from codes. Sales, wholesale, MRP, min and max rates are derived from the cost rate and
' per-field markup percentages, then numeric boxes are reformatted to the application's decimal
' setting. The handlers share state only through the form's controls, so a write by one becomes
' another's input: cost and percentage boxes feed the rate boxes, and DecimalPlaceBtn_Click
' rewrites them all afterwards. It also copies an item image into an Items folder named by item
' code, clears and closes the form on Escape, and closes it when the permission flag reads Block.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty default-language name is seeded from the main item name on entry; text already
    ''' present is kept.
    ''' </summary>
    Private Sub ItemNameDefLangTxt_GotFocus(sender As Object, e As EventArgs)

        If ItemNameDefLangTxt.Text = "" Then

            ItemNameDefLangTxt.Text = ItemNameTxt.Text

        End If

    End Sub
    ''' <summary>
    ''' Fills an empty item code on entry. With generation set to Enable, the code is the prefix
    ''' plus the starting number plus one, e.g. prefix IT and start 100 give IT101. Val reads an
    ''' empty or non-numeric start as 0, so the suffix becomes 1. Otherwise the item name is copied
    ''' as the code. The starting number is not advanced here, so clearing the box and entering it
    ''' again gives the same code.
    ''' </summary>
    Private Sub ItemCodeTxt_GotFocus(sender As Object, e As EventArgs)

        If ItemCodeTxt.Text = "" Then

            If ItemCodeStatusTextBox.Text = "Enable" Then

                Dim ItemCodeVal As String = Val(ItemCodeStartingTextBox.Text) + 1
                ItemCodeTxt.Text = ItemCodePrefixTextBox.Text & ItemCodeVal

            Else

                ItemCodeTxt.Text = ItemNameTxt.Text

            End If

        End If

    End Sub
    ''' <summary>
    ''' Each listed punctuation character is first overwritten in place by a space through the Mid
    ''' statement, then every space is removed. Spaces the user typed therefore disappear too, e.g.
    ''' A-1 B.2 becomes A1B2.
    ''' </summary>
    Private Sub ItemCodeTxt_LostFocus(sender As Object, e As EventArgs)

        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then

            Dim I As Integer
            Dim Text As String
            Dim Text1 As String

            Text = ItemCodeTxt.Text
            Text1 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            For I = 1 To Len(Text)
                If InStr(Text1, Mid(Text, I, 1)) Then Mid(Text, I, 1) = " "
            Next I
            ItemCodeTxt.Text = Text
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If


    End Sub
    ''' <summary>
    ''' Same seeding as the item code, using the barcode prefix and starting number; when generation
    ''' is not enabled the barcode falls back to the item name.
    ''' </summary>
    Private Sub BarCodeTxt_GotFocus(sender As Object, e As EventArgs)

        If BarCodeTxt.Text = "" Then

            If BarcodeStatusTextBox.Text = "Enable" Then

                Dim BarCodeVal As String = Val(BarcodeStaringTextBox.Text) + 1
                BarCodeTxt.Text = BarcodePrefixTextBox.Text & BarCodeVal

            Else

                BarCodeTxt.Text = ItemNameTxt.Text

            End If

        End If

    End Sub
    ''' <summary>
    ''' The Val sum of min and max, passed through a string and read back, must be above zero to
    ''' mark Enabled, e.g. min 0 and max 50 gives Enabled, while both empty or -10 and 5 give
    ''' Disabled. MaxRateTxt_TextChanged repeats this rule so either box updates the status.
    ''' </summary>
    Private Sub MinRateTxt_TextChanged(sender As Object, e As EventArgs)
        Dim MinMaxStatus As String
        MinMaxStatus = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(MinMaxStatus) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub
    Private Sub MaxRateTxt_TextChanged(sender As Object, e As EventArgs)
        Dim MinMaxStatus As String
        MinMaxStatus = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(MinMaxStatus) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub
    ''' <summary>
    ''' Enter becomes a Tab keystroke and is marked handled, so it moves focus instead of reaching
    ''' the control. F6 runs the save handler, and Escape runs Button4_Click, which clears the form
    ''' and closes it.
    ''' </summary>
    Private Sub NewItemFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F6 Then
            SaveBtn2_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Both the document directory and the item code must be set, since the target is
    ''' &lt;directory&gt;\Items\&lt;code&gt;.jpg whatever the source extension. If the dialog is
    ''' cancelled, NewImportImg keeps its earlier path and that path is used.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error GoTo ErrHand
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        If ItemCodeTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Enter an Item Code"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NewImportImg.Text = OpenFileDialog1.FileName
        End If
        Dim ImageFolder As String = Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
        Dim ImageName As String = ItemCodeTxt.Text & ".jpg"
        Dim ax As String = Path.Combine(ImageFolder, ImageName)
        If NewImportImg.Text <> "" Then
            Dim fileInfo As New FileInfo(NewImportImg.Text)
            Dim fileSize As Long = fileInfo.Length
            ' 256000 bytes is 250 × 1024, the 250 KB in the message; a file of exactly that size
            ' is still accepted.
            If fileSize > 256000 Then
                MsgForm.MsgLabel.Text = "File size is too large. Please select an image less than 250 KB."
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            Else
                ' AllDialogs shows the shell's progress and overwrite prompts, and DoNothing makes
                ' a cancelled prompt return without an exception, leaving any existing image in
                ' place.
                My.Computer.FileSystem.CopyFile(NewImportImg.Text, ax, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            End If
        Else
            MsgForm.MsgLabel.Text = "Please Select File"
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Activate()
            Exit Sub
        End If
' Reached after a successful copy and also, through On Error GoTo ErrHand, after any error above,
' such as a source path that no longer exists; either way the picture box is reloaded from the
' target path.
ErrHand:


        ' A load failure, e.g. no image yet saved for this code, jumps to ErrHand1 and ends the
        ' handler silently with the picture box left empty.
        On Error GoTo ErrHand1
        ItemImagePictureBox1.Image = Nothing
        Dim Str As String
        Dim Str1 As String
        Str = ItemCodeTxt.Text & ".jpg"
        Str1 = Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
        ItemImagePictureBox1.Image = Bitmap.FromFile(Path.Combine(Str1, Str))
ErrHand1:
    End Sub
    ''' <summary>
    ''' Clears the base item fields and the four alternate unit rows (Bigger, 2nd, 3rd, 4th), then
    ''' closes. Clearing goes through each Text property, so any TextChanged handlers attached to
    ''' these boxes run during the reset.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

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
        Me.Close()

    End Sub
    ''' <summary>
    ''' Runs on every activation, so the background rectangle is re-stretched to the form's current
    ''' size from the top-left corner each time the form regains focus.
    ''' </summary>
    Private Sub NewItemFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs)
        NewUnit.Show()
        NewUnit.TopMost = True
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs)
        NewCategoryFrm2.Show()
        NewCategoryFrm2.TopMost = True
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs)
        NewManufactrurer.Show()
        NewManufactrurer.TopMost = True
    End Sub
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        NewRackFrm.Show()
        NewRackFrm.TopMost = True
    End Sub
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        NewTaxClassFrm.Show()
        NewTaxClassFrm.TopMost = True
    End Sub
    ''' <summary>
    ''' On Block the timer is stopped before the message and Close, so the tick cannot repeat.
    ''' Either way the timer is disabled after its first tick, making the check a one-time test each
    ''' time it is enabled.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub
    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub ItemNameDefLangTxt_TextChanged(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Strips double quote, apostrophe, exclamation mark, percent, asterisk, backtick and plus.
    ''' Setting Text to a changed value raises TextChanged again, and a re-entered run finds nothing
    ''' left to strip. The length test fires at 100 characters or more and only warns and refocuses;
    ''' the text is not shortened.
    ''' </summary>
    Private Sub ItemCodeTxt_TextChanged(sender As Object, e As EventArgs)

        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(34), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(39), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(33), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(37), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(42), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(96), "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(Chr(43), "")

        Dim x As Integer = ItemCodeTxt.Text.Length

        If x > 99 Then

            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True
            ItemCodeTxt.Focus()

        End If

    End Sub
    ''' <summary>
    ''' Same filtering as the item code with the hyphen also removed, so barcodes cannot hold
    ''' dashes; the same 100-character warning applies.
    ''' </summary>
    Private Sub BarCodeTxt_TextChanged(sender As Object, e As EventArgs)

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
    ''' MousePosition is in screen coordinates, so the settings menu opens at the cursor.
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
    Private Sub ItemProductListImportFromExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemProductListImportFromExcelToolStripMenuItem.Click

        ExcelImportFrm.TopMost = True
        ExcelImportFrm.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' The sales rate is cost plus that percentage of cost, e.g. cost 200 at 15 adds 30 for 230.
    ''' With a zero or non-numeric cost nothing changes, and a zero percentage sets the rate to 0.
    ''' The wholesale, MRP, min and max handlers below follow the same rule, each writing only its
    ''' own box.
    ''' </summary>
    Private Sub srpercentage_TextChanged(sender As Object, e As EventArgs) Handles srpercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 Then

        Else
            If Val(srpercentage.Text) = 0 Then
                SalesRateTxt.Text = 0
            Else
                Dim saleP As String = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(saleP)
            End If
        End If
    End Sub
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
    ''' Re-applies every non-zero markup percentage when the cost changes. Unlike the percentage
    ''' handlers, a zero or empty percentage leaves its rate untouched here, so a manually typed
    ''' rate survives a cost edit.
    ''' </summary>
    Private Sub CostRateTxt_TextChanged(sender As Object, e As EventArgs)

        If Val(CostRateTxt.Text) = 0 Then

        Else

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
    ''' Changing the tax class reformats every numeric box, tax percentages included, through
    ''' DecimalPlaceBtn_Click.
    ''' </summary>
    Private Sub TaxClassCmb_SelectedIndexChanged(sender As Object, e As EventArgs)

        Call DecimalPlaceBtn_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Builds a composite format from the application-wide decimal setting and applies it to each
    ''' non-empty tax, rate and discount box. For example, setting N2 turns 1234.5 into 1,234.50 in
    ''' a comma-grouping culture, and the comma strip then leaves 1234.50. CDbl throws on any box
    ''' holding text it cannot read as a number.
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        Dim s As String
        s = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        If PurchaseVATPerTextBox.Text <> "" Then
            PurchaseVATPerTextBox.Text = String.Format(s, CDbl(PurchaseVATPerTextBox.Text))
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

        If CostRateTxt.Text <> "" Then
            CostRateTxt.Text = String.Format(s, CDbl(CostRateTxt.Text))
            CostRateTxt.Text = CostRateTxt.Text.Replace(",", String.Empty)
        End If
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
    ''' Leaving any rate box reformats the whole set through DecimalPlaceBtn_Click, not just that
    ''' box.
    ''' </summary>
    Private Sub CostRateTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Any sales-rate change fills other fields with fixed defaults. The default-language name
    ''' copies the item name, the item code is overwritten by the barcode even if one was typed, and
    ''' the manufacturer, rack, expiry and due-title boxes are reset.
    ''' </summary>
    Private Sub SalesRateTxt_TextChanged(sender As Object, e As EventArgs)
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub
    Private Sub SalesRateTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub WholeSaleRateTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub WholeSaleRateTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same default-filling as SalesRateTxt_TextChanged, so an MRP change, typed or computed from a
    ''' percentage, also overwrites the item code with the barcode.
    ''' </summary>
    Private Sub MRPTxt_TextChanged(sender As Object, e As EventArgs)
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub
    Private Sub MRPTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub MinRateTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub MaxRateTxt_LostFocus(sender As Object, e As EventArgs)
        Call DecimalPlaceBtn_Click(sender, e)
    End Sub
    Private Sub ReOrderLevelTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
