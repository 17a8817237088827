' Handles focus, key and click events for a quick item-entry form. An empty item code or barcode
' is filled on focus, either from a prefix plus an incremented starting number or from the item
' name, and listed punctuation is stripped from the code when focus leaves. Rate edits set a
' min/max status, and keys route to save, save-and-new or clear-and-close. The image link copies a
' chosen picture into an Items folder under the main form's path, named after the item code, and
' then loads it back. A timer closes the form once if the permission field reads "Block".
Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub ItemNameDefLangTxt_GotFocus(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.GotFocus
        ' The field is filled only when empty, so text the user already typed survives refocusing.
        If ItemNameDefLangTxt.Text = "" Then
            ItemNameDefLangTxt.Text = ItemNameTxt.Text
        End If
    End Sub
    Private Sub ItemCodeTxt_GotFocus(sender As Object, e As EventArgs) Handles ItemCodeTxt.GotFocus
        If ItemCodeTxt.Text = "" Then
            If ItemCodeStatusTextBox.Text = "Enable" Then
                ' Val reads the leading number, so a starting value of "1005" gives 1006, and
                ' non-numeric text gives 1. The starting box is not changed here, so clearing the
                ' field and focusing it again yields the same number.
                Dim num As String = Val(ItemCodeStartingTextBox.Text) + 1
                ItemCodeTxt.Text = ItemCodePrefixTextBox.Text + CStr(num)
            Else
                ' When numbering is not exactly "Enable", the code defaults to the item name.
                ItemCodeTxt.Text = ItemNameTxt.Text
            End If
        End If
    End Sub
    Private Sub ItemCodeTxt_LostFocus(sender As Object, e As EventArgs) Handles ItemCodeTxt.LostFocus
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
            Dim Str As String, special As String, s As String, i As Integer
            s = ItemCodeTxt.Text
            special = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            ' Mid and InStr are 1-based. Each character found in the special list is overwritten
            ' with a space in place, and a nonzero InStr position counts as True.
            For i = 1 To Len(s)
                If (InStr(special, Mid(s, i, 1))) Then
                    Mid(s, i, 1) = " "
                End If
            Next i
            Str = s
            ItemCodeTxt.Text = Str
            ' Removing spaces drops the replaced characters and any spaces the user typed, so
            ' "AB-1 2" becomes "AB12".
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If
    End Sub
    Private Sub BarCodeTxt_GotFocus(sender As Object, e As EventArgs) Handles BarCodeTxt.GotFocus
        If BarCodeTxt.Text = "" Then
            If BarcodeStatusTextBox.Text = "Enable" Then
                ' Uses the same scheme as the item code, driven by the barcode settings.
                Dim num As String = Val(BarcodeStaringTextBox.Text) + 1
                BarCodeTxt.Text = BarcodePrefixTextBox.Text + CStr(num)
            Else
                BarCodeTxt.Text = ItemNameTxt.Text
            End If
        End If
    End Sub

    Private Sub MinRateTxt_TextChanged(sender As Object, e As EventArgs) Handles MinRateTxt.TextChanged
        Dim Total As String
        ' The sum drives the status, so min blank and max 50 gives "Enabled", both blank gives
        ' "Disabled", and min -5 with max 5 cancels to 0 and also gives "Disabled".
        Total = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(Total) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub
    Private Sub MaxRateTxt_TextChanged(sender As Object, e As EventArgs) Handles MaxRateTxt.TextChanged
        Dim Total As String
        ' Mirrors the MinRateTxt handler so that editing either field refreshes the status.
        Total = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(Total) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub

    Private Sub NewItemFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter is turned into a Tab keystroke to move to the next control, and Handled stops it
        ' being processed further.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If (e.KeyCode = Keys.F6) Then
            SaveBtn2_Click(sender, e)
        End If
        If (e.KeyCode = Keys.F5) Then
            saveandnew_Click(sender, e)
        End If
        If (e.KeyCode = Keys.Escape) Then
            ' Escape reuses the clear-and-close handler below.
            Button4_Click(sender, e)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Save image in folder
        On Error GoTo E0
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgBox("Please Assign Document Directory On Application Settings. ")
        Else
            If ItemCodeTxt.Text = "" Then
                MsgBox("Please Enter an item Code")
            Else
                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    ' If the dialog is cancelled, NewImportImg keeps its earlier path, so a
                    ' previously chosen file is copied again.
                    NewImportImg.Text = OpenFileDialog1.FileName
                End If
                Dim path, FileName, FullPath, PathString As String
                path = MdiMainFrm.PathTxt.Text + ("\Items\")
                ' The copy is always named after the item code with a .jpg extension, whatever the
                ' source file's format.
                FileName = ItemCodeTxt.Text & ".jpg"
                FullPath = path + FileName
                If NewImportImg.Text <> "" Then
                    FileCopy(NewImportImg.Text, FullPath)
                Else
                    MsgBox("Please Select File")
                End If
            End If
        End If
        GoTo L0
E0:
        MsgBox("The image could not be saved: " & Err.Description)
        Resume L0
L0:
        'Retrieve from folder
        On Error GoTo L1
        Dim img As String
        Dim DefaultPathString As String
        Dim Path2 As String
        ' The old image is disposed before it is replaced, so its resources are released.
        If ItemImagePictureBox1.Image IsNot Nothing Then ItemImagePictureBox1.Image.Dispose()
        ItemImagePictureBox1.Image = Nothing
        img = ItemCodeTxt.Text + ".jpg"
        Path2 = MdiMainFrm.PathTxt.Text + ("\Items\")
        ' Reading the bytes first means the Image does not hold the file open, so a later copy to
        ' the same path is not blocked by this form.
        ItemImagePictureBox1.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Path2 + img)))
L1:
    End Sub

    ''' <summary>
    ''' Clears the base fields and the four alternate unit rows before closing. Clearing the rate
    ''' boxes also fires their TextChanged handlers, which set the status to "Disabled".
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

    Private Sub NewItemFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The rectangle is resized to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The helper form opens modeless and TopMost, so it stays above this form.
        NewUnit.Show()
        NewUnit.TopMost = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        NewCategoryFrm2.Show()
        NewCategoryFrm2.TopMost = True
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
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

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        ' Only the exact text "Block" closes the form.
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If

        ' The timer is switched off after its first tick either way, so the permission check runs
        ' once each time the timer is enabled.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub
End Class
End Namespace
