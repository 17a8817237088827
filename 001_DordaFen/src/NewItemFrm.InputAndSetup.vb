' Handles data entry and setup on the new-item form. Focus handlers pre-fill empty name, item code
' and barcode boxes, and the min/max rate boxes keep a status combo in step. A link copies a
' picked picture into the document directory's Items folder and shows it, and buttons open related
' setup screens. Keys give Enter-as-Tab and shortcuts to the save, save-and-new and close
' handlers, and a one-shot timer closes the form when permission reads "Block".
Imports System.IO

Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub ItemNameDefLangTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemNameDefLangTxt.GotFocus
        ' The default-language name is copied from the main name only while it is still empty, so
        ' a typed value is never overwritten.
        If ItemNameDefLangTxt.Text = "" Then
            ItemNameDefLangTxt.Text = ItemNameTxt.Text
        End If
    End Sub

    Private Sub ItemCodeTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.GotFocus
        ' Auto-numbering runs only when the box is empty. With prefix "IT" and starting number
        ' "100", the code becomes "IT101". When numbering is not "Enable", the item name is used
        ' instead.
        If ItemCodeTxt.Text = "" Then
            If ItemCodeStatusTextBox.Text = "Enable" Then
                Dim itemcode As String
                ' Val reads the leading number and returns 0 for blank or non-numeric text, so an
                ' empty starting box yields prefix plus "1". The Double result is turned into text
                ' by the assignment.
                itemcode = Val(ItemCodeStartingTextBox.Text) + 1
                ItemCodeTxt.Text = ItemCodePrefixTextBox.Text + CStr(itemcode)
            Else
                ItemCodeTxt.Text = ItemNameTxt.Text
            End If
        End If
    End Sub

    Private Sub ItemCodeTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.LostFocus
        ItemCodeTxt.Text = ItemCodeTxt.Text.Trim
        ' Special characters are removed in two passes. The Mid statement first overwrites each
        ' listed character with a space, and then every space is stripped. "AB-12.x" becomes "AB
        ' 12 x" and then "AB12x". Spaces that were already in the code are also removed.
        If ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters" Then
            Dim GM As String
            Dim strarry As String
            Dim LathSize As Integer
            Dim i As Integer
            GM = ItemCodeTxt.Text
            strarry = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
            LathSize = Len(GM)
            For i = 1 To LathSize
                If InStr(strarry, Mid(GM, i, 1)) <> 0 Then Mid(GM, i, 1) = " "
            Next
            ItemCodeTxt.Text = GM
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")
        End If


    End Sub

    Private Sub BarCodeTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarCodeTxt.GotFocus
        If BarCodeTxt.Text = "" Then
            If BarcodeStatusTextBox.Text = "Enable" Then
                Dim itemcode As String
                ' Same scheme as the item code: starting number plus one after the barcode prefix,
                ' or the item name when numbering is not "Enable".
                itemcode = Val(BarcodeStaringTextBox.Text) + 1
                BarCodeTxt.Text = BarcodePrefixTextBox.Text + CStr(itemcode)
            Else
                BarCodeTxt.Text = ItemNameTxt.Text
            End If
        End If
    End Sub

    Private Sub MinRateTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinRateTxt.TextChanged
        Dim Minmax As String
        ' The two rates are added with Val, so blanks count as zero. Min "5" with Max "" gives 5,
        ' so the status is Enabled. Both blank, or a sum of zero or less such as -3 and 1, gives
        ' Disabled.
        Minmax = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(Minmax) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If

    End Sub

    Private Sub MaxRateTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxRateTxt.TextChanged
        Dim Minmax As String
        ' This mirrors the min-rate handler, so editing either box gives the same status.
        Minmax = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(Minmax) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If

    End Sub

    Private Sub NewItemFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter is turned into Tab so the user can move through fields, and it is marked handled
        ' so no other control acts on it. Escape goes to the close button handler, which clears
        ' every field and closes the form.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F6 Then
            SaveBtn2_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            saveandnew_Click(sender, e)
        End If

        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Any runtime error jumps to AEW, which shows its message. Validation messages and a
        ' successful copy also fall through to AEW and then to the image reload. Only the size
        ' check leaves early.
        On Error GoTo AEW
        Dim imageName, imageFolder As String
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "lease Assign Document Directory On Application Settings."
            MsgForm.Show()
            MsgForm.TopMost = True
        ElseIf ItemCodeTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Enter an Item Code"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' If the dialog is cancelled, NewImportImg keeps whatever path it held before, and
            ' that path is then used for the copy.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                NewImportImg.Text = OpenFileDialog1.FileName
            End If

            Dim itemsFolder As String = Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
            ' The stored file is always named after the item code with a .jpg extension, whatever
            ' the picked file's type. It is placed under an Items subfolder of the document
            ' directory.
            Dim name As String = ItemCodeTxt.Text & ".jpg"
            Dim destinationFile As String = Path.Combine(itemsFolder, name)

            If Not NewImportImg.Text = "" Then
                Dim fileInfo As New FileInfo(NewImportImg.Text)
                ' The limit is 256000 bytes, which is 250 KB at 1024 bytes per KB. A larger file
                ' is rejected before any copy.
                If fileInfo.Length > 256000 Then
                    MsgForm.MsgLabel.Text = "File size is too large. Please select an image less than 250 KB."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Exit Sub
                Else
                    ' AllDialogs shows the standard Windows progress and overwrite prompts, and
                    ' DoNothing means a user cancel does not raise an error.
                    FileIO.FileSystem.CopyFile(NewImportImg.Text, destinationFile, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                End If
            Else
                MsgForm.MsgLabel.Text = "Please Select File"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If
        End If
AEW:
        If Err.Number <> 0 Then
            MsgForm.MsgLabel.Text = Err.Description
            MsgForm.Show()
            MsgForm.TopMost = True
        End If
        ' From here on, a failure such as a missing image file jumps to Ext with no message,
        ' leaving the picture box empty.
        On Error GoTo Ext
        ' The old image is detached and disposed before loading so its memory is released.
        Dim oldImage As Image = ItemImagePictureBox1.Image
        ItemImagePictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        imageName = ItemCodeTxt.Text & ".jpg"
        imageFolder = Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
        ' The bytes are read into a MemoryStream so the file on disk is not held open by the
        ' picture box and can be replaced by a later copy.
        ItemImagePictureBox1.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path.Combine(imageFolder, imageName))))
Ext:
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Every entry field is cleared before closing, including the bigger, 2nd, 3rd and 4th unit
        ' rows, so the next opening starts blank.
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

    Private Sub NewItemFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' On each activation, the rectangle shape is resized to cover the whole form from the
        ' top-left corner, so it follows any change in form size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' When the interface name is "DordaFen ERP" or blank, the setup screen opens as an MDI
        ' child. Any other value shows it as a free top-most window. The unit, category,
        ' manufacturer, rack and tax class buttons all follow this rule.
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewUnit.MdiParent = MdiMainFrm
            NewUnit.Show()
        Else
            NewUnit.Show()
            NewUnit.TopMost = True
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewCategoryFrm2.MdiParent = MdiMainFrm
            NewCategoryFrm2.Show()
        Else
            NewCategoryFrm2.Show()
            NewCategoryFrm2.TopMost = True
        End If
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewManufactrurer.MdiParent = MdiMainFrm
            NewManufactrurer.Show()
        Else
            NewManufactrurer.Show()
            NewManufactrurer.TopMost = True
        End If
    End Sub
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewRackFrm.MdiParent = MdiMainFrm
            NewRackFrm.Show()
        Else
            NewRackFrm.Show()
            NewRackFrm.TopMost = True
        End If
    End Sub
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewTaxClassFrm.MdiParent = MdiMainFrm
            NewTaxClassFrm.Show()
        Else
            NewTaxClassFrm.Show()
            NewTaxClassFrm.TopMost = True
        End If
    End Sub

    Private Sub PermissionTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PermissionTimer.Tick
        ' When the permission value is "Block", the timer is stopped before the message is shown
        ' and the form is closed, so the check does not fire again.
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If

        ' The timer is switched off after its first tick in every case, so permission is checked
        ' only once per opening.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub

End Class
