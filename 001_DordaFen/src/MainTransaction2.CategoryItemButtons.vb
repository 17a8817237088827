' Builds the touch-screen item buttons for the sales screen from the grid of the selected
' category, and handles the smaller toolbar actions: reloading ledgers and item tables, opening
' the order-taking form, timed voucher loading and the split cash/bank amount. Choosing a category
' filters ItemHeadTblBindingSource, rebuilds FlowLayoutPanel2 with one button per item row, and
' gives each button its own colour through colorbtn2_Click. Each button carries an item key in
' Name and a mode in Tag, which BtnItm_Click turns into a search in SearchText2. Every database
' refresh first copies the connection string from MdiMainFrm.DTConText before filling, so each
' fill runs against the current company database.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.IO
Imports DordaFen.ComboCheckBox
Imports System.Threading
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level counter used as the loop index when CategoryHeadDataGridView_CellEnter clears
    ''' FlowLayoutPanel2.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Reloads the ledger list with the "CashOrBank" argument and then restores defaults from the
    ''' current voucher setting row. Each column (58, 59, 60, 73, 48, 98) is copied only when it is
    ''' not DBNull, so a blank setting leaves that control's existing text as it is.
    ''' </summary>
    Private Sub RefreshLedgersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshLedgersToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, "CashOrBank")
        StkLocCombo.Text = DefaultStkLocationTextBox.Text
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value) = False Then
            PricelistCombo.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value
        End If
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value) = False Then
            EmployeeTxt.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value
        End If
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value) = False Then
            MSModeOfPaymentComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value
        End If
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value) = False Then
            TaxModeCmb.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value
        End If
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value) = False Then
            ItemSearchModeComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value
        End If
        If IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value) = False Then
            ComboBox1.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value
        End If

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Sets the connection string on each adapter and refills barcode images, tax categories, unit
    ''' conversions, item settings and then the item list. The item list is filled through
    ''' FillByItemContinuation with "Continue". The function sets no return value.
    ''' </summary>
    Public Function RefreshItems() As String
        Me.Cursor = Cursors.WaitCursor
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)
        Me.ItemHeadSettingsTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadSettingsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadSettings)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, "Continue")
        Me.Cursor = Cursors.Default
    End Function
    Private Sub RefreshItemsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshItemsToolStripMenuItem.Click
        RefreshItems()
    End Sub
    ''' <summary>
    ''' Turns itself off before calling LoadBtn_Click, so each enabling by VcNoTxt_LostFocus leads
    ''' to a single load.
    ''' </summary>
    Private Sub LoadClickTmr_Tick(sender As Object, e As EventArgs) Handles LoadClickTmr.Tick
        LoadClickTmr.Enabled = False
        LoadBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Acts only when the interface is "Restaurant POS". With KOT set to "Enable" it shows KOTfrm,
    ''' and for Sales with KOTChk ticked, or for Sales Order, it first makes the select button
    ''' visible. Nothing here hides that button again. With "KOT v2" it shows KOT_OrderTaking
    ''' instead. TopMost keeps either form above the main window.
    ''' </summary>
    Private Sub OrdersBtn_Click(sender As Object, e As EventArgs) Handles OrdersBtn.Click
        If MdiMainFrm.Uinterface.Text = "Restaurant POS" Then
            If MdiMainFrm.CompKOTTextBox.Text = "Enable" Then
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" And KOTChk.Checked = True Then
                    KOTfrm.SelectBtn.Visible = True
                End If
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                    KOTfrm.SelectBtn.Visible = True
                End If
                KOTfrm.Show()
                KOTfrm.TopMost = True
            ElseIf MdiMainFrm.CompKOTTextBox.Text = "KOT v2" Then
                KOT_OrderTaking.Show()
                KOT_OrderTaking.TopMost = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the item buttons whenever a category cell is entered. Setting colorbtn2.Text to 1
    ''' restarts the colour cycle, so every category's buttons begin with the same colour.
    ''' </summary>
    Private Sub CategoryHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellEnter

        colorbtn2.Text = 1
        Dim CategoryHead As String
        CategoryHead = CategoryHeadDataGridView.CurrentRow.Cells(0).Value
        ' Single quotes are doubled so a category such as Kid's Wear becomes 'Kid''s Wear' and
        ' does not break the filter expression.
        ItemHeadTblBindingSource.Filter = "ItemCategory ='" & CategoryHead.Replace("'", "''") & "'"
        ' Sorting by column 48 fixes the order in which rows, and therefore buttons, are read
        ' below.
        ItemHeadTblDataGridView.Sort(ItemHeadTblDataGridView.Columns(48), ListSortDirection.Ascending)
        ' Walks the panel backwards so that RemoveAt does not shift the indexes still to be
        ' visited. Only a control whose text equals the fixed string below is kept.
        For i = FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel2.Controls(i).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel2.Controls(i)
                Dim oldFont As Font = oldCtl.Font
                ' Each button gets its own Font at creation; a font shared with the panel must not
                ' be disposed, so this is checked before removal.
                Dim ownFont As Boolean = oldFont IsNot FlowLayoutPanel2.Font
                FlowLayoutPanel2.Controls.RemoveAt(i)
                If TypeOf oldCtl Is Button Then
                    Dim oldBtn As Button = DirectCast(oldCtl, Button)
                    ' The image is detached before disposal so the button no longer refers to a
                    ' disposed bitmap. This releases the canvas created for it below.
                    Dim oldImg As Image = oldBtn.Image
                    oldBtn.Image = Nothing
                    If oldImg IsNot Nothing Then oldImg.Dispose()
                End If
                oldCtl.Dispose()
                If ownFont Then oldFont.Dispose()
            End If
        Next
        Dim Counter As Integer
        Dim RowCount As String
        Counter = 0
        ' RowCount holds the last row index. With 200 rows it is 199, which is over 150, so only
        ' rows 0 to 150 (151 buttons) are built. With 100 rows every row gets a button in the Else
        ' branch.
        RowCount = ItemHeadTblDataGridView.RowCount - 1
        If Val(RowCount) > 150 Then
            Counter = 0
            Do
                Dim btn3 As New Button

                With btn3
                    ' The label is the item name on one line and the price in brackets on the
                    ' next, taken from column 11, 12, 13 or 14 according to the price list. For
                    ' example, 12.5 formats as "(12.500)". If the price list matches none of the
                    ' four names, the button has no text.
                    Dim ItemName As String = ItemHeadTblDataGridView.Rows(Counter).Cells(1).Value.ToString()
                    If PricelistCombo.Text = "Cost Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(11).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If
                    If PricelistCombo.Text = "Retail Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(12).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If

                    If PricelistCombo.Text = "WholeSale Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(13).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If
                    If PricelistCombo.Text = "Maximum Retail Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(14).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If

                    'Item Button Size
                    .Size = New Size(100, 135)
                    'Item Btn Name
                    If ItemHeadTblDataGridView.Rows(Counter).Cells(7).Value = "Conversion Enabled" Then
                        .Name = ItemHeadTblDataGridView.Rows(Counter).Cells(3).Value
                        .Tag = "Enabled"
                    Else
                        .Name = ItemHeadTblDataGridView.Rows(Counter).Cells(4).Value
                        .Tag = "Disabled"
                    End If
                    'Item Button Properties
                    .TextAlign = ContentAlignment.BottomCenter
                    .ImageAlign = ContentAlignment.TopCenter
                    .FlatStyle = FlatStyle.Flat
                    .ForeColor = Color.Black
                    .Font = New System.Drawing.Font("Segoe UI", 8.0!, FontStyle.Regular)
                    ' Each call advances colorbtn2's counter, so consecutive buttons get
                    ' successive colours from its cycle.
                    colorbtn2_Click(sender, e)
                    .BackColor = colorbtn2.BackColor
                End With
                ' The picture is looked up as <column 3>.jpg in the Items folder under
                ' MdiMainFrm.PathTxt. Items without a file get a button with text only.
                Dim CurrentPictureName As String = ItemHeadTblDataGridView.Rows(Counter).Cells(3).Value + ".jpg"
                Dim ImgPath As String = MdiMainFrm.PathTxt.Text + "\Items\"

                If File.Exists(ImgPath + CurrentPictureName) Then

                    ' The file image is drawn stretched onto a new 100 x 90 canvas and then
                    ' disposed by Using. Only the canvas stays with the button.
                    Using img = System.Drawing.Image.FromFile(ImgPath + CurrentPictureName)
                        Dim imageHeight As Integer = 90
                        Dim canvas As New Bitmap(btn3.Width, imageHeight)
                        Using g = Graphics.FromImage(canvas)
                            'This will help pervent ghosting of the previous image.
                            g.Clear(Color.White)
                            g.DrawImage(img, New Rectangle(0, 0, btn3.Width, imageHeight))
                        End Using
                        btn3.Image = canvas
                    End Using
                End If
                FlowLayoutPanel2.Controls.Add(btn3)
                ' The handler is attached after the button is added; no matching RemoveHandler
                ' runs when the buttons are disposed on the next category change.
                AddHandler btn3.Click, AddressOf Me.BtnItm_Click
                Counter += 1
            Loop Until Counter > 150

        Else
            ' Same button construction as above, but covering every row from 0 to the last index.
            Dim maxvalue As Integer = ItemHeadTblDataGridView.RowCount - 1
            Counter = 0
            Do While Counter <= maxvalue
                Dim btn3 As New Button

                With btn3
                    Dim ItemName As String = ItemHeadTblDataGridView.Rows(Counter).Cells(1).Value.ToString()
                    If PricelistCombo.Text = "Cost Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(11).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If
                    If PricelistCombo.Text = "Retail Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(12).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If

                    If PricelistCombo.Text = "WholeSale Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(13).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If
                    If PricelistCombo.Text = "Maximum Retail Price" Then
                        Dim CostPrice = Convert.ToDecimal(ItemHeadTblDataGridView.Rows(Counter).Cells(14).Value()).ToString("0.000")
                        .Text = ItemName & " " & vbNewLine & "(" & CostPrice & ")"
                    End If
                    'Item Button Size
                    .Size = New Size(100, 135)

                    'Item Btn Name
                    If ItemHeadTblDataGridView.Rows(Counter).Cells(7).Value = "Conversion Enabled" Then
                        .Name = ItemHeadTblDataGridView.Rows(Counter).Cells(3).Value
                        .Tag = "Enabled"
                    Else
                        .Name = ItemHeadTblDataGridView.Rows(Counter).Cells(4).Value
                        .Tag = "Disabled"
                    End If
                    'Item Button Properties
                    .TextAlign = ContentAlignment.BottomCenter
                    .ImageAlign = ContentAlignment.TopCenter
                    .FlatStyle = FlatStyle.Flat
                    ' This white background is replaced two lines later by the cycled colour.
                    .BackColor = Color.White
                    .Font = New System.Drawing.Font("Segoe UI", 8.0!, FontStyle.Regular)
                    colorbtn2_Click(sender, e)
                    .BackColor = colorbtn2.BackColor

                End With
                Dim CurrentPictureName As String = ItemHeadTblDataGridView.Rows(Counter).Cells(3).Value + ".jpg"
                Dim ImgPath As String = MdiMainFrm.PathTxt.Text + "\Items\"

                If File.Exists(ImgPath + CurrentPictureName) Then

                    Using img = System.Drawing.Image.FromFile(ImgPath + CurrentPictureName)
                        Dim imageHeight As Integer = 90
                        Dim canvas As New Bitmap(btn3.Width, imageHeight)
                        Using g = Graphics.FromImage(canvas)
                            'This will help pervent ghosting of the previous image.
                            g.Clear(Color.White)
                            g.DrawImage(img, New Rectangle(0, 0, btn3.Width, imageHeight))
                        End Using
                        btn3.Image = canvas
                    End Using
                End If
                FlowLayoutPanel2.Controls.Add(btn3)
                AddHandler btn3.Click, AddressOf Me.BtnItm_Click

                Counter += 1
            Loop

        End If

    End Sub

    ''' <summary>
    ''' Turns a pressed item button into a search. "Enabled" items search by item code using the
    ''' button Name. Any other tag switches to barcode scan mode and starts touchentertmr. Every
    ''' sender must be a control with a Tag, because sender is used late-bound and a missing Tag
    ''' fails on ToString.
    ''' </summary>
    Public Sub BtnItm_Click(sender As System.Object, e As System.EventArgs)
        Dim ItmType As String = sender.Tag.ToString
        If ItmType = "Enabled" Then
            Dim ItmName As String = sender.Name.ToString
            ItemSearchModeComboBox.Text = "Item Code Search"
            SearchText2.Text = ItmName
        Else

            Dim ItmName As String = sender.Name.ToString
            ItemSearchModeComboBox.Text = "Barcode Scan"
            SearchText2.Text = ItmName
            touchentertmr.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Steps a counter held in the button text and sets a matching colour. On reaching 10 it resets
    ''' to 1, so the next call gives 2. From a start of 1 the colours run HotPink through LightPink
    ''' over nine calls and then repeat. LightBlue is reached only when the text starts at 0 or
    ''' non-numeric, because Val then gives 0 + 1.
    ''' </summary>
    Private Sub colorbtn2_Click(sender As Object, e As EventArgs) Handles colorbtn2.Click
        colorbtn2.Text = Val(colorbtn2.Text) + 1
        If colorbtn2.Text = "1" Then
            colorbtn2.BackColor = Color.LightBlue
        End If
        If colorbtn2.Text = "2" Then
            colorbtn2.BackColor = Color.HotPink
        End If
        If colorbtn2.Text = "3" Then
            colorbtn2.BackColor = Color.PaleGoldenrod
        End If
        If colorbtn2.Text = "4" Then
            colorbtn2.BackColor = Color.LightGreen
        End If
        If colorbtn2.Text = "5" Then
            colorbtn2.BackColor = Color.LightSteelBlue
        End If
        If colorbtn2.Text = "6" Then
            colorbtn2.BackColor = Color.Thistle
        End If
        If colorbtn2.Text = "7" Then
            colorbtn2.BackColor = Color.Lavender
        End If
        If colorbtn2.Text = "8" Then
            colorbtn2.BackColor = Color.Aquamarine
        End If
        If colorbtn2.Text = "9" Then
            colorbtn2.BackColor = Color.SteelBlue
        End If
        If colorbtn2.Text = "10" Then
            colorbtn2.BackColor = Color.LightPink
        End If

        ' Text is compared numerically here after conversion to Double, so "10" and above reset
        ' the counter.
        If colorbtn2.Text >= 10 Then
            colorbtn2.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Same counter scheme as colorbtn2_Click but with a set of dark colours, and it also resets to
    ''' 1 once the text reaches 10.
    ''' </summary>
    Private Sub ColorBtn_Click(sender As Object, e As EventArgs) Handles ColorBtn.Click
        ColorBtn.Text = Val(ColorBtn.Text) + 1
        If ColorBtn.Text = "1" Then
            ColorBtn.BackColor = Color.DarkRed
        End If
        If ColorBtn.Text = "2" Then
            ColorBtn.BackColor = Color.DarkGreen
        End If
        If ColorBtn.Text = "3" Then
            ColorBtn.BackColor = Color.DarkMagenta
        End If
        If ColorBtn.Text = "4" Then
            ColorBtn.BackColor = Color.DarkBlue
        End If
        If ColorBtn.Text = "5" Then
            ColorBtn.BackColor = Color.DarkSlateGray
        End If
        If ColorBtn.Text = "6" Then
            ColorBtn.BackColor = Color.SaddleBrown
        End If
        If ColorBtn.Text = "7" Then
            ColorBtn.BackColor = Color.Indigo
        End If
        If ColorBtn.Text = "8" Then
            ColorBtn.BackColor = Color.MidnightBlue
        End If
        If ColorBtn.Text = "9" Then
            ColorBtn.BackColor = Color.DarkOliveGreen
        End If
        If ColorBtn.Text = "10" Then
            ColorBtn.BackColor = Color.Crimson
        End If

        If ColorBtn.Text >= 10 Then
            ColorBtn.Text = 1
        End If
    End Sub

    Private Sub CategoryHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Starts LoadClickTmr rather than loading directly, so the voucher load happens on a later
    ''' timer tick after focus has left the field. An empty voucher number loads nothing.
    ''' </summary>
    Private Sub VcNoTxt_LostFocus(sender As Object, e As EventArgs) Handles VcNoTxt.LostFocus
        If VcNoTxt.Text <> "" Then
            LoadClickTmr.Enabled = True
        Else
            Exit Sub
        End If
    End Sub

    Private Sub MixBankAmt_TextChanged(sender As Object, e As EventArgs) Handles MixBankAmt.TextChanged

    End Sub

    ''' <summary>
    ''' Keeps the bank share equal to the net bill minus the cash typed. For example, net 100 and
    ''' cash 30 give 70. Val treats non-numeric text as 0, so clearing the cash field puts the whole
    ''' net amount on the bank side.
    ''' </summary>
    Private Sub MixCashAmt_TextChanged(sender As Object, e As EventArgs) Handles MixCashAmt.TextChanged
        MixBankAmt.Text = Val(BillAmountNet.Text) - Val(MixCashAmt.Text)
        If MixBankAmt.Text <> "" Then
            Dim Expression As String
            ' The format comes from the company's decimal setting. If that setting held N2, 1234.5
            ' would format as "1,234.50", and the next line removes group separators to give
            ' "1234.50".
            Expression = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            MixBankAmt.Text = String.Format(Expression, CDbl(MixBankAmt.Text))
            MixBankAmt.Text = MixBankAmt.Text.Replace(",", String.Empty)
        End If
    End Sub
End Class
