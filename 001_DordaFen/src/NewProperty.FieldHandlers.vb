' Supplies field-level behaviour for an item entry form: it fills default values into empty code,
' barcode and name boxes when they gain focus, strips listed symbols from the item code, keeps a
' min/max rate status in step with the two rate boxes, maps keys to actions, imports an item image
' and opens related entry forms. Several settings are read from the text of hidden-purpose text
' boxes that act as flags ("Enable", "Reject Special Characters", "Block"). Item images are stored
' and reloaded by item code, so the code must be filled before an image is imported.
Imports System.IO
Partial Public Class NewProperty
    Inherits System.Windows.Forms.Form

    Private Sub ItemNameDefLangTxt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameDefLangTxt.GotFocus
        ' The default-language name is copied from the item name only when empty, so a typed value
        ' is never overwritten.
        If (ItemNameDefLangTxt.Text = "") Then
            ItemNameDefLangTxt.Text = ItemNameTxt.Text
        End If

    End Sub

    Private Sub ItemCodeTxt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.GotFocus
        If (ItemCodeTxt.Text = "") Then

            If (ItemCodeStatusTextBox.Text = "Enable") Then

                Dim ItemCodeValue As String
                ' Val reads the leading number and the sum is converted to text, so a starting
                ' value of "41" gives "42", and an empty or non-numeric starting value gives "1".
                ' This handler does not store the new number back.
                ItemCodeValue = Val(ItemCodeStartingTextBox.Text) + 1

                ' Both operands are strings, so + concatenates: prefix "IT" with "42" gives
                ' "IT42".
                ItemCodeTxt.Text = ItemCodePrefixTextBox.Text + ItemCodeValue


            Else
                ItemCodeTxt.Text = ItemNameTxt.Text

            End If
        End If
    End Sub

    Private Sub ItemCodeTxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.LostFocus
        If (ItemCodeAvoidSpecialCharTextBox.Text = "Reject Special Characters") Then

            Dim nLen As Integer
            Dim i As Integer
            Dim strTemp As String
            Dim sSpecialChar As String

            strTemp = ItemCodeTxt.Text
            sSpecialChar = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"

            nLen = Len(strTemp)
            ' Mid on the left side overwrites one character in place, so each listed symbol
            ' becomes a space while the length stays the same.
            For i = 1 To nLen
                'Check if it is a special character and replace it
                If InStr(sSpecialChar, Mid(strTemp, i, 1)) Then Mid(strTemp, i, 1) = " "
            Next i

            ItemCodeTxt.Text = strTemp
            ' Removing every space afterwards drops the replaced symbols and any spaces the user
            ' typed, so "A-1 B" becomes "A1B".
            ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "")


        End If
    End Sub

    Private Sub BarCodeTxt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarCodeTxt.GotFocus
        If (BarCodeTxt.Text = "") Then

            If (BarcodeStatusTextBox.Text = "Enable") Then

                Dim ItemCodeValue As String
                ' Same numbering as the item code, but it uses the barcode prefix and starting
                ' value.
                ItemCodeValue = Val(BarcodeStaringTextBox.Text) + 1

                BarCodeTxt.Text = BarcodePrefixTextBox.Text + ItemCodeValue


            Else
                BarCodeTxt.Text = ItemNameTxt.Text

            End If
        End If
    End Sub

    Private Sub MinRateTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinRateTxt.TextChanged
        Dim sum As String
        ' The status is "Enabled" only when the two rates add up to more than zero. With a min of
        ' -5 and a max of 3 the sum is -2, which gives "Disabled".
        sum = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(sum) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"

        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If

    End Sub

    ''' <summary>
    ''' This mirrors the min-rate handler, so editing either box refreshes the status.
    ''' </summary>
    Private Sub MaxRateTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxRateTxt.TextChanged
        Dim sum As String
        sum = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(sum) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub

    Private Sub NewItemFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Tab moves focus to the next control, which also fires the GotFocus defaults above.
            ' Setting Handled stops Enter from being processed further.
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

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Any error in the import steps jumps to L0. A successful run also falls through to L0, so
        ' the picture is reloaded either way.
        On Error GoTo L0

        If MdiMainFrm.PathTxt.Text = "" Then MsgBox("Please Assign Document Directory On Application Settings. ") : Exit Sub

        If ItemCodeTxt.Text = "" Then MsgBox("Please Enter an item Code") : Exit Sub
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then NewImportImg.Text = OpenFileDialog1.FileName
        Dim BasePath = MdiMainFrm.PathTxt.Text + "\Items\"
        Dim KeyPath = ItemCodeTxt.Text + ".jpg"
        Dim pathString = BasePath + KeyPath

        If NewImportImg.Text <> "" Then
            ' The picture box image is released before the copy, because an image loaded with
            ' Image.FromFile keeps its file locked and the copy onto it would fail.
            Dim OldImage = ItemImagePictureBox1.Image
            ItemImagePictureBox1.Image = Nothing
            If OldImage IsNot Nothing Then OldImage.Dispose()
            ' With AllDialogs the user can confirm an overwrite. DoNothing makes a cancel return
            ' quietly instead of raising an error.
            FileIO.FileSystem.CopyFile(NewImportImg.Text, pathString, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Else
            MsgBox("Please Select File")

        End If
L0:
        ' If no file exists for the item code, loading fails and jumps to L1, leaving the picture
        ' box empty.
        On Error GoTo L1
        Dim PrevImage = ItemImagePictureBox1.Image
        ItemImagePictureBox1.Image = Nothing
        If PrevImage IsNot Nothing Then PrevImage.Dispose()
        Dim KeyPath1 = ItemCodeTxt.Text + ".jpg"
        Dim basePath1 = MdiMainFrm.PathTxt.Text + "\Items\"
        ItemImagePictureBox1.Image = Image.FromFile(basePath1 & KeyPath1)
L1:
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewItemFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle is resized to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Each button opens a related entry form as a child of the main MDI window.
        NewUnit.MdiParent = MdiMainFrm
        NewUnit.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        NewCategoryFrm2.MdiParent = MdiMainFrm
        NewCategoryFrm2.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        NewManufactrurer.MdiParent = MdiMainFrm
        NewManufactrurer.Show()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        NewRackFrm.MdiParent = MdiMainFrm
        NewRackFrm.Show()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        NewTaxClassFrm.MdiParent = MdiMainFrm
        NewTaxClassFrm.Show()
    End Sub

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        ' A "Block" value closes the form. In every case the timer ends up disabled, so the check
        ' runs only on its first tick.
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub
End Class
