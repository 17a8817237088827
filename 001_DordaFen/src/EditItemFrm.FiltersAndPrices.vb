' Supports the item edit form: field seeding, grid search, image import, the permission check and
' price arithmetic. Typing in the name, code or barcode boxes filters ItemHeadTblBindingSource and
' shows only the grid column that matches that field, and an empty box hides the grid. Cost and
' percentage boxes feed one another. A percentage applied to the cost fills the sales, wholesale,
' MRP, min and max rates, and the min and max rates in turn set MinMaxStatusCmb. PermissionTimer
' applies user permissions once and then unlocks the unit-conversion controls only when the item
' has no transactions. DecimalPlaceBtn_Click reformats the numeric boxes with the company decimal
' format, and choosing a tax class triggers it.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty box is seeded with the item name when it is entered, so the user can edit the name
    ''' instead of retyping it. A box that already holds text is left alone.
    ''' </summary>
    Private Sub ItemNameDefLangTxt_GotFocus(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.GotFocus
        If ItemNameDefLangTxt.Text = "" Then
            ItemNameDefLangTxt.Text = ItemNameTxt.Text
        End If
    End Sub


    ''' <summary>
    ''' Seeding the code from the name also raises ItemCodeTxt_TextChanged, which strips the blocked
    ''' characters and filters the grid by code.
    ''' </summary>
    Private Sub ItemCodeTxt_GotFocus(sender As Object, e As EventArgs) Handles ItemCodeTxt.GotFocus
        If ItemCodeTxt.Text = "" Then
            ItemCodeTxt.Text = ItemNameTxt.Text
        End If
    End Sub

    ''' <summary>
    ''' Seeding the barcode raises BarCodeTxt_TextChanged, so the copied name is cleaned and
    ''' searched as a barcode.
    ''' </summary>
    Private Sub BarCodeTxt_GotFocus(sender As Object, e As EventArgs) Handles BarCodeTxt.GotFocus
        If BarCodeTxt.Text = "" Then
            BarCodeTxt.Text = ItemNameTxt.Text
        End If

    End Sub

    ''' <summary>
    ''' Val reads only the leading number and gives 0 for empty or non-numeric text. Min 10 and max
    ''' 0 give 10, so the status becomes Enabled. Min -5 and max 3 give -2, so it becomes Disabled.
    ''' The percentage handlers write these boxes too, and that also runs this check.
    ''' </summary>
    Private Sub MinRateTxt_TextChanged(sender As Object, e As EventArgs) Handles MinRateTxt.TextChanged
        Dim sum As String
        sum = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(sum) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Repeats the MinRateTxt test, so the status reflects both values whichever box changed.
    ''' </summary>
    Private Sub MaxRateTxt_TextChanged(sender As Object, e As EventArgs) Handles MaxRateTxt.TextChanged
        Dim sum As String
        sum = Val(MinRateTxt.Text) + Val(MaxRateTxt.Text)
        If Val(sum) > 0 Then
            MinMaxStatusCmb.Text = "Enabled"
        Else
            MinMaxStatusCmb.Text = "Disabled"
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to the next control by sending a Tab keystroke and is marked handled. F6 runs
    ''' the save button's click handler, and Escape closes the form through Button4_Click.
    ''' </summary>
    Private Sub NewItemFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F6 Then
            SaveBtn2_Click(sender, e)
        End If

        If e.KeyCode = Keys.Escape Then
            Call Button4_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Copies a chosen image into the Items folder under the document directory, named after the
    ''' item code, then reloads it into the preview. With code A100 the target is
    ''' &lt;directory&gt;\Items\A100.jpg, so a later image for the same code goes to the same file.
    ''' The directory and the code must both be present, and if either is empty the handler shows a
    ''' message and returns.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error GoTo ErrorHandler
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

        ' If the dialog is cancelled, NewImportImg keeps its earlier text, and that path is the
        ' one checked and copied below.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            NewImportImg.Text = OpenFileDialog1.FileName()
        End If

        Dim strPath As String
        Dim strFileName As String
        Dim fullPath As String
        strPath = IO.Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
        strFileName = ItemCodeTxt.Text + ".jpg"
        fullPath = IO.Path.Combine(strPath, strFileName)

        If NewImportImg.Text <> "" Then
            Dim FileInfo As New IO.FileInfo(NewImportImg.Text)
            ' The limit is 256000 bytes. A larger file exits before copying and before the preview
            ' is refreshed.
            If FileInfo.Length > 256000 Then
                MsgForm.MsgLabel.Text = "File size is too large. Please select an image less than 250 KB."
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            End If

            ' AllDialogs lets Windows show its own progress and overwrite prompts. With
            ' UICancelOption.DoNothing, cancelling one of those prompts does not raise an error.
            FileIO.FileSystem.CopyFile(NewImportImg.Text, fullPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Else
            MsgForm.MsgLabel.Text = "Please Select File"
            MsgForm.Show()
            MsgForm.TopMost = True
        End If

ErrorHandler:

        If Err.Number <> 0 Then
            MsgForm.MsgLabel.Text = "Image could not be saved. " & Err.Description
            MsgForm.Show()
            MsgForm.TopMost = True
        End If

        ' GoTo -1 clears the active error, which must happen before a new handler can take effect
        ' inside this one. Any failure while loading the preview then jumps silently to skip1.
        On Error GoTo -1
        On Error GoTo skip1

        ' The old image is disposed before it is replaced, so its resources are released.
        If ItemImagePictureBox1.Image IsNot Nothing Then ItemImagePictureBox1.Image.Dispose()
        ItemImagePictureBox1.Image = Nothing

        Dim strFileName1 As String
        Dim strPath2 As String
        Dim fullPath1 As String
        strFileName1 = ItemCodeTxt.Text + ".jpg"
        strPath2 = IO.Path.Combine(MdiMainFrm.PathTxt.Text, "Items")
        fullPath1 = IO.Path.Combine(strPath2, strFileName1)

        ' The bytes are read into a MemoryStream, so the picture does not keep the jpg file open
        ' and a later import can overwrite it. If no file exists for the code, the read fails and
        ' the preview stays empty.
        ItemImagePictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(fullPath1)))

skip1:

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each activation stretches RectangleShape2 to the form's current size, anchored at the
    ''' top-left corner.
    ''' </summary>
    Private Sub NewItemFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Button8, Button9, Button10, Button30 and Button31 each open another form through its default
    ''' instance and set it TopMost, so it stays above this window.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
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

    ''' <summary>
    ''' ShowCostTxt and newpermission carry flags, and Block either hides the cost box or denies the
    ''' form. A denied user sees a message and the form closes before the conversion check.
    ''' Otherwise the timer switches itself off on this tick, so the work runs once.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If ShowCostTxt.Text = "Block" Then
            CostRateTxt.Visible = False
        Else
            CostRateTxt.Visible = True
        End If

        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
            Exit Sub
        End If

        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If

        ' The Boolean result is not used here. What matters is the enabled state the function
        ' leaves on the conversion controls.
        UpdateConversionPanel()
    End Sub

    ''' <summary>
    ''' All sixteen conversion controls start disabled, so each early return leaves them locked: no
    ''' item selected, linked transactions, or a database error. They are enabled, and True is
    ''' returned, only when the query finds no TransactionsTBL row for the trimmed item code.
    ''' </summary>
    Private Function UpdateConversionPanel() As Boolean
        UnitNameBigger.Enabled = False 'enalble or disable based on item existance
        UnitName2nd.Enabled = False 'enalble or disable based on item existance
        UnitName3rd.Enabled = False 'enalble or disable based on item existance
        UnitName4th.Enabled = False 'enalble or disable based on item existance
        QtyBigger.Enabled = False
        Qty2nd.Enabled = False
        Qty3rd.Enabled = False
        Qty4th.Enabled = False
        ConvUnitBigger.Enabled = False
        ConvUnit2nd.Enabled = False
        ConvUnit3rd.Enabled = False
        ConvUnit4th.Enabled = False
        BarcodeBigger.Enabled = False
        Barcode2nd.Enabled = False
        Barcode3rd.Enabled = False
        Barcode4th.Enabled = False

        Dim itemCode As String = itemcodeedit.Text.Trim()

        If String.IsNullOrWhiteSpace(itemCode) Then
            MsgForm.MsgLabel.Text = "Please select an item before editing unit conversions."
            MsgForm.Show()
            MsgForm.TopMost = True
            Return False
        End If

        Try
            Dim isUsed As Boolean = False
            Using conn As New SqlConnection(Form1.DTConText.Text)
                ' TOP 1 1 returns a single 1 when any row matches and no row otherwise, so
                ' ExecuteScalar gives Nothing exactly when the item is unused. Both sides are
                ' trimmed, so a stored code with padding still matches.
                Using cmd As New SqlCommand("SELECT TOP 1 1 FROM TransactionsTBL WHERE LTRIM(RTRIM(MItemCode)) = @MItemCode", conn)
                    cmd.Parameters.AddWithValue("@MItemCode", itemCode)
                    conn.Open()
                    isUsed = cmd.ExecuteScalar() IsNot Nothing
                End Using
            End Using

            If isUsed Then
                MsgForm.MsgLabel.Text = "Unit conversions cannot be edited because this item is linked to existing transactions."
                MsgForm.Show()
                MsgForm.TopMost = True
                Return False
            Else
                UnitNameBigger.Enabled = True 'enalble or disable based on item existance
                UnitName2nd.Enabled = True 'enalble or disable based on item existance
                UnitName3rd.Enabled = True 'enalble or disable based on item existance
                UnitName4th.Enabled = True 'enalble or disable based on item existance
                QtyBigger.Enabled = True
                Qty2nd.Enabled = True
                Qty3rd.Enabled = True
                Qty4th.Enabled = True
                ConvUnitBigger.Enabled = True
                ConvUnit2nd.Enabled = True
                ConvUnit3rd.Enabled = True
                ConvUnit4th.Enabled = True
                BarcodeBigger.Enabled = True
                Barcode2nd.Enabled = True
                Barcode3rd.Enabled = True
                Barcode4th.Enabled = True
                Return True
            End If
        Catch ex As Exception
            ' A connection or query failure is reported and treated like a used item, so the
            ' controls stay disabled.
            MsgForm.MsgLabel.Text = "Unable to check item transactions. " & ex.Message
            MsgForm.Show()
            MsgForm.TopMost = True
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Removing an apostrophe changes Text, which raises this handler again. The nested pass finds
    ''' nothing left to remove.
    ''' </summary>
    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged

        ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "")

        ' Only the name column is shown, so the grid displays the field being searched.
        ItemHeadTblDataGridView1.Columns(0).Visible = True
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False

        On Error GoTo ErrorHandler

        ' The % on both sides matches the typed text anywhere in ItemName, so typing ban matches
        ' Urban Bread. If setting Filter throws, control jumps to the label below.
        ItemHeadTblBindingSource.Filter = "ItemName Like '%" & ItemNameTxt.Text & "%'"

' Execution arrives here by fall-through or after a filter error. In both cases the grid is hidden
' when the box is empty and shown otherwise.
ErrorHandler:


        If ItemNameTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs the same search as ItemNameTxt_TextChanged, but against ItemNameOthLang and its column,
    ''' and apostrophes are not stripped here.
    ''' </summary>
    Private Sub ItemNameDefLangTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.TextChanged

        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = True
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False

        On Error GoTo ErrorHandler

        ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & ItemNameDefLangTxt.Text & "%'"

ErrorHandler:

        If ItemNameDefLangTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub ItemCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemCodeTxt.TextChanged

        ' A Replace that changes the text raises this handler again, so the stripping, length
        ' check and filtering can run more than once per keystroke. The innermost pass sees the
        ' cleaned text.
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("""", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "")

        Dim strlen As Integer = ItemCodeTxt.Text.Length()

        ' The check fires at 100 characters or more. It shows a message and returns focus but does
        ' not shorten the text.
        If strlen > 99 Then
            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True

            ItemCodeTxt.Focus()
        End If
        ' The grid is filtered on the item code column shown below.
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = True
        ItemHeadTblDataGridView1.Columns(3).Visible = False

        ' The filter field is taken from the column's DataPropertyName rather than a literal, so
        ' the filter follows whatever field that column is bound to.
        ItemHeadTblBindingSource.Filter = ItemHeadTblDataGridView1.Columns(2).DataPropertyName & " Like '%" & ItemCodeTxt.Text & "%'"

        If ItemCodeTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Applies the same cleaning, length check and grid search as ItemCodeTxt_TextChanged, but to
    ''' the barcode and the ItemBarcode field.
    ''' </summary>
    Private Sub BarCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles BarCodeTxt.TextChanged
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("""", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "")
        Dim strlen As Integer = BarCodeTxt.Text.Length()

        If strlen > 99 Then
            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True

            BarCodeTxt.Focus()
        End If

        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = True

        ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" & BarCodeTxt.Text & "%'"

        If BarCodeTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The settings form opens as an MDI child of MdiMainFrm, and this form stays open.
    ''' </summary>
    Private Sub ItemCodePartNoSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ItemCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        ItemCodeAutoGenSettingsFrm.Show()
    End Sub

    Private Sub BarcodeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        BarCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        BarCodeAutoGenSettingsFrm.Show()
    End Sub

    ''' <summary>
    ''' The import form opens as an MDI child, and this edit form closes right after.
    ''' </summary>
    Private Sub ItemProductListImportFromExcelToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ExcelImportFrm.MdiParent = MdiMainFrm
        ExcelImportFrm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' (Val(x) = 0) = False is a nonzero test. With cost 200 and 25 percent, 200 * 25 / 100 = 50,
    ''' so the sales rate becomes 250. A zero or non-numeric percentage sets the sales rate to 0.
    ''' Nothing happens when the cost is zero or this box lacks focus, so changes made from code
    ''' while focus is elsewhere leave the rate alone.
    ''' </summary>
    Private Sub srpercentage_TextChanged(sender As Object, e As EventArgs) Handles srpercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And srpercentage.Focused Then
            If Val(srpercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            Else
                SalesRateTxt.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes the wholesale rate under the same rules as the sales rate, so cost 80 and 10
    ''' percent give 80 + 8 = 88.
    ''' </summary>
    Private Sub wsrpercentage_TextChanged(sender As Object, e As EventArgs) Handles wsrpercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And wsrpercentage.Focused Then
            If Val(wsrpercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            Else
                WholeSaleRateTxt.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes the MRP from the cost and this percentage under the same focus and zero rules.
    ''' </summary>
    Private Sub mrppercentage_TextChanged(sender As Object, e As EventArgs) Handles mrppercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And mrppercentage.Focused Then
            If Val(mrppercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            Else
                MRPTxt.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing MinRateTxt also raises MinRateTxt_TextChanged, so the min/max status updates with
    ''' it. A 0 percentage sets the min rate to 0, which can switch the status to Disabled.
    ''' </summary>
    Private Sub minratepercentage_TextChanged(sender As Object, e As EventArgs) Handles minratepercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And minratepercentage.Focused Then
            If Val(minratepercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            Else
                MinRateTxt.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing MaxRateTxt likewise refreshes MinMaxStatusCmb through MaxRateTxt_TextChanged.
    ''' </summary>
    Private Sub maxratepercentage_TextChanged(sender As Object, e As EventArgs) Handles maxratepercentage.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And maxratepercentage.Focused Then
            If Val(maxratepercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            Else
                MaxRateTxt.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes each rate whose percentage is nonzero when the user types a new cost. Unlike the
    ''' percentage handlers, a zero percentage leaves its rate untouched here. Cost 150 with 20
    ''' percent sales and 0 percent wholesale sets the sales rate to 180 and keeps the wholesale
    ''' rate as it was. Because of the Focused guard, reformatting the cost from
    ''' DecimalPlaceBtn_Click while the button or tax combo has focus does not recompute the rates.
    ''' </summary>
    Private Sub CostRateTxt_TextChanged(sender As Object, e As EventArgs) Handles CostRateTxt.TextChanged
        If Val(CostRateTxt.Text) = 0 = False And CostRateTxt.Focused Then
            If Val(srpercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            End If
            If Val(wsrpercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            End If
            If Val(mrppercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            End If
            If Val(minratepercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            End If
            If Val(maxratepercentage.Text) = 0 = False Then
                Dim totalamount As String


                totalamount = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(totalamount)
            End If
        End If
    End Sub


    ''' <summary>
    ''' The settings form opens as an MDI child of MdiMainFrm.
    ''' </summary>
    Private Sub AutoPricePercentageSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        PricePercentageSettingsFrm.MdiParent = MdiMainFrm
        PricePercentageSettingsFrm.Show()
    End Sub

    ''' <summary>
    ''' Picking a tax class reformats the numeric boxes through DecimalPlaceBtn_Click.
    ''' </summary>
    Private Sub TaxClassCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxClassCmb.SelectedIndexChanged
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The format comes from the company decimal setting. If it holds N2, 1234.5 formats as
    ''' "1,234.50", and the comma is then stripped. This matters because Val("1,234.50") reads only
    ''' 1. Text CDbl cannot convert ends the formatting there and stays as typed.
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        Dim multi As String
        ' ComDesimalPlsTextBox supplies the specifier inside a composite format item, so a value
        ' such as F3 builds {0:F3}.
        multi = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Try

        ' Empty boxes are skipped, so a blank field stays blank instead of becoming a formatted
        ' zero.
        If PurchaseVATPerTextBox.Text <> "" Then
            PurchaseVATPerTextBox.Text = String.Format(multi, CDbl(PurchaseVATPerTextBox.Text))
            PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", String.Empty)
        End If

        If SalesVatPerTextBox.Text <> "" Then
            SalesVatPerTextBox.Text = String.Format(multi, CDbl(SalesVatPerTextBox.Text))
            SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", String.Empty)
        End If

        If SGSTPerTextBox.Text <> "" Then
            SGSTPerTextBox.Text = String.Format(multi, CDbl(SGSTPerTextBox.Text))
            SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", String.Empty)
        End If

        If CGSTPerTextBox.Text <> "" Then
            CGSTPerTextBox.Text = String.Format(multi, CDbl(CGSTPerTextBox.Text))
            CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", String.Empty)
        End If

        If IGSTPerTextBox.Text <> "" Then
            IGSTPerTextBox.Text = String.Format(multi, CDbl(IGSTPerTextBox.Text))
            IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", String.Empty)
        End If

        If CessPerTextBox.Text <> "" Then
            CessPerTextBox.Text = String.Format(multi, CDbl(CessPerTextBox.Text))
            CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", String.Empty)
        End If

        If CostRateTxt.Text <> "" Then
            CostRateTxt.Text = String.Format(multi, CDbl(CostRateTxt.Text))
            CostRateTxt.Text = CostRateTxt.Text.Replace(",", String.Empty)
        End If

        If SalesRateTxt.Text <> "" Then
            SalesRateTxt.Text = String.Format(multi, CDbl(SalesRateTxt.Text))
            SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", String.Empty)
        End If

        If WholeSaleRateTxt.Text <> "" Then
            WholeSaleRateTxt.Text = String.Format(multi, CDbl(WholeSaleRateTxt.Text))
            WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", String.Empty)
        End If

        If MRPTxt.Text <> "" Then
            MRPTxt.Text = String.Format(multi, CDbl(MRPTxt.Text))
            MRPTxt.Text = MRPTxt.Text.Replace(",", String.Empty)
        End If

        ' Rewriting MinRateTxt and MaxRateTxt raises their TextChanged handlers, which refreshes
        ' MinMaxStatusCmb from the formatted values.
        If MinRateTxt.Text <> "" Then
            MinRateTxt.Text = String.Format(multi, CDbl(MinRateTxt.Text))
            MinRateTxt.Text = MinRateTxt.Text.Replace(",", String.Empty)
        End If

        If MaxRateTxt.Text <> "" Then
            MaxRateTxt.Text = String.Format(multi, CDbl(MaxRateTxt.Text))
            MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", String.Empty)
        End If

        If DiscountPerTxt.Text <> "" Then
            DiscountPerTxt.Text = String.Format(multi, CDbl(DiscountPerTxt.Text))
            DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", String.Empty)
        End If
        Catch ex As InvalidCastException
        End Try

    End Sub

End Class
