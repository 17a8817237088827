''' <summary>
''' A draggable form for adding extras to the item currently selected in either MainTransaction2's
''' transaction grid or KOT_OrderTaking's item grid, chosen by which of those forms is visible. On
''' load it reads a title from a text file beside the executable, appends a separator to the item
''' name and formats the three price labels with the decimal format from MdiMainFrm. Timer1 then
''' loads the add-on rows for the code in itemcodelbl and turns each row into a coloured button
''' whose Tag holds the rate for the active price list. Clicking a button appends its name and adds
''' its rate to the totals. ClearBtn resets the name from TempName, and SaveBtn writes the name and
''' total back to the calling grid's current row.
''' </summary>
Public Class AddOns
    ''' <summary>
    ''' Set on MoveLbl mouse-down and cleared on mouse-up; mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner so the form does not jump when a drag starts.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
#Region "Move"
    ''' <summary>
    ''' Keeps the cursor at the offset captured on mouse-down. For example, pressing at screen (500,
    ''' 300) with the form at Left 400, Top 250 stores 100 and 50, so moving the cursor to (520,
    ''' 310) places the form at 420, 260.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offsets come from Cursor.Position in screen coordinates rather than from e.X and
        ' e.Y, so they are measured from the form's corner, not the label's.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
#End Region
    Private Sub EditProductNameFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure while opening or reading the title file jumps to L0, leaving titlelbl with
        ' its designer text and continuing with the grid setup.
        On Error GoTo L0
        Dim dpath As String = My.Application.Info.DirectoryPath
        Dim fpath As String = dpath & "\AddonsTittle.dll"
        Dim readFile As IO.StreamReader
        readFile = My.Computer.FileSystem.OpenTextFileReader(fpath)
        Dim line As String = readFile.ReadLine()
        ' Only the first line is read. An empty line, or an empty file where ReadLine gives
        ' Nothing (which VB compares equal to ""), keeps the existing title.
        Select Case line
            Case ""
            Case Else
                titlelbl.Text = line
        End Select
        readFile.Close()
L0:

        ItemAddonsDataGridView.Columns(0).Visible = False
        ' The separator rule is that MainTransaction2 alone uses ", " for quick print and a new
        ' line otherwise, while with KOT_OrderTaking visible it is always ", ". BtnItm_Click and
        ' ClearBtn_Click follow the same rule, so the first add-on name lands after the separator.
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
            If MainTransaction2.RadioQuickPrint.Checked = True Then
                ItemNameTxt.AppendText(", ")
            Else
                ItemNameTxt.AppendText("" & Environment.NewLine & "")
            End If
        End If
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
            ItemNameTxt.AppendText(", ")

        End If
        '''''Decimal Place
        Dim DecStr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' DecStr wraps the setting in a composite format. For example, "N2" gives "{0:N2}", so
        ' 1234.5 becomes "1,234.50", and the Replace turns that into "1234.50". The comma must go
        ' because Val stops at a comma and would read 1. CDbl throws if the label text is not
        ' numeric.
        PresentRate.Text = String.Format(DecStr, CDbl(PresentRate.Text))
        PresentRate.Text = PresentRate.Text.Replace(",", String.Empty)

        AddonPrice.Text = String.Format(DecStr, CDbl(AddonPrice.Text))
        AddonPrice.Text = AddonPrice.Text.Replace(",", String.Empty)

        TotalLbl.Text = String.Format(DecStr, CDbl(TotalLbl.Text))
        TotalLbl.Text = TotalLbl.Text.Replace(",", String.Empty)
        'End OF Decimal Places
    End Sub

    ''' <summary>
    ''' Closes without writing anything back to the calling grid.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged
        ' Setting Text inside this handler raises TextChanged again. The second pass removes
        ' nothing, so the length check stops it from moving the caret twice.
        Dim CaretPos As Integer = ItemNameTxt.SelectionStart
        Dim LenBefore As Integer = ItemNameTxt.Text.Length
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("""", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("!", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("%", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("*", "")
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("`", "")
        If ItemNameTxt.Text.Length <> LenBefore Then
            ' Moves the caret left by the number of characters removed. For example, "ab'c*d" with
            ' the caret at 6 becomes "abcd" with the caret at 4. Math.Max keeps the caret from
            ' going negative.
            ItemNameTxt.SelectionStart = Math.Max(0, CaretPos - (LenBefore - ItemNameTxt.Text.Length))
        End If

        Dim ExcLen = ItemNameTxt.Text.Length
        ' Warns on every change once the text reaches 100 characters, but does not shorten it.
        If ExcLen > 99 Then
            MsgBox("Maximum Allowed 100 Letters Including Sapace.")
            ItemNameTxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' If neither visibility condition holds, nothing is written and the form stays open.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemNameTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(TotalLbl.Text)
            ' Moving the current cell to column 31 comes before CalculateValues so the
            ' recalculation sees the new total.
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
            MainTransaction2.CalculateValues()
            Me.Close()
        End If
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
            KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(11).Value = ItemNameTxt.Text
            ' A DBNull tax cell counts as zero percent.
            Dim TaxPercent As Decimal = If(IsDBNull(KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value), 0.0#, Val(KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value))
            Dim TaxInclusive As Decimal = If(IsDBNull(Val(TotalLbl.Text)), 0.0#, Val(Val(TotalLbl.Text)))
            Dim RateInclusiveTax As Decimal
            ' Strips tax from the tax-inclusive total. For example, a total of 115 at 15 percent
            ' gives 115 / 1.15 = 100, rounded to three places into column 18. A zero tax rate
            ' stores the total unchanged.
            If TaxPercent > 0 Then
                RateInclusiveTax = TaxInclusive / (1 + (TaxPercent / 100))
            Else
                RateInclusiveTax = TaxInclusive
            End If

            KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(18).Value = Math.Round(RateInclusiveTax, 3)


            KOT_OrderTaking.CalculateTotals()

            Me.Close()
        End If
    End Sub

    Private Sub ItemAddonsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemAddonsBindingNavigatorSaveItem.Click
        ' Validate commits the pending cell edit and EndEdit pushes the row into the dataset, so
        ' UpdateAll has the change to send.
        Me.Validate()
        Me.ItemAddonsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub EditProductNameFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ItemAddonsDataGridView.Columns(0).Visible = False
    End Sub

    Private Sub FillByAddItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAddItemCodeToolStripButton.Click
        Try
            ' A manual reload by the code typed in the toolstrip box; any exception is shown in a
            ' message box instead of propagating.
            Me.ItemAddonsTableAdapter.FillByAddItemCode(Me.DordaFenDBDataSet.ItemAddons, Me.AddItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This runs once, 500 ms after start, because its first step disables the timer. By then
    ''' itemcodelbl must hold the product's code and the price labels must hold numbers.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        ' The connection string is taken from Form1 before the fill, so the adapter's designer
        ' connection is not used.
        Me.ItemAddonsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemAddonsTableAdapter.FillByAddItemCode(Me.DordaFenDBDataSet.ItemAddons, itemcodelbl.Text)

        ' Sorting by column 4 sets the order in which the buttons are added to the panel.
        ItemAddonsDataGridView.Sort(ItemAddonsDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        ItemAddonsDataGridView.Visible = True
        ' Resetting to 1 makes each rebuild start the colour cycle at the same point. Each
        ' colorbtn2_Click first increments, so the first button is HotPink and the buttons run
        ' through nine colours up to LightPink before repeating.
        colorbtn2.Text = 1

        ' Runs backwards so RemoveAt does not shift controls that have not been visited yet. The
        ' only control kept is one whose Text equals the literal in the first Case.
        For i As Integer = FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1
            Select Case FlowLayoutPanel2.Controls.Item(i).Text
                Case "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj"
                Case Else
                    FlowLayoutPanel2.Controls.RemoveAt(i)
            End Select

        Next
        Dim Y = 0
        Dim Rate As String
        Dim ExcRate As String
        Dim InclRate As String

        Rate = (ItemAddonsDataGridView.RowCount - 1)

        Dim Counter = ItemAddonsDataGridView.RowCount - 1
        For Y = 0 To Counter

            Dim btnItm As New Button
            With btnItm
                .Size = New System.Drawing.Size(100, 100)
                Dim ItemsA = ItemAddonsDataGridView.Rows(Y).Cells(1).Value.ToString
                Dim ItemsNameS = ItemAddonsDataGridView.Rows(Y).Cells(1).Value.ToString
                ExcRate = Convert.ToDecimal(ItemAddonsDataGridView.Rows(Y).Cells(2).Value).ToString("0.000")
                InclRate = Convert.ToDecimal(ItemAddonsDataGridView.Rows(Y).Cells(5).Value).ToString("0.000")
                Dim WholesaleRate = Convert.ToDecimal(ItemAddonsDataGridView.Rows(Y).Cells(6).Value).ToString("0.000")
                ' The price list decides which column feeds the Tag and the caption: "Retail
                ' Price" uses column 2, "WholeSale Price" column 5 and "Maximum Retail Price"
                ' column 6. Any other text leaves Tag and Text unset.
                If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
                    If MainTransaction2.PricelistCombo.Text = "Retail Price" Then
                        .Tag = ExcRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & ExcRate & ")"
                    End If
                    If MainTransaction2.PricelistCombo.Text = "WholeSale Price" Then
                        .Tag = InclRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & InclRate & ")"
                    End If
                    If MainTransaction2.PricelistCombo.Text = "Maximum Retail Price" Then
                        .Tag = WholesaleRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & WholesaleRate & ")"
                    End If
                End If
                If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then

                    ' In KOT mode, the price list is read from column 4 of the current row in the
                    ' section head grid.
                    If KOT_OrderTaking.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value = "Retail Price" Then
                        .Tag = ExcRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & ExcRate & ")"
                    End If
                    If KOT_OrderTaking.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value = "WholeSale Price" Then
                        .Tag = InclRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & InclRate & ")"
                    End If
                    If KOT_OrderTaking.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value = "Maximum Retail Price" Then
                        .Tag = WholesaleRate
                        .Text = ItemsA & " " & vbCrLf & "" & "(" & WholesaleRate & ")"
                    End If
                End If

                ' Name holds the bare add-on name that BtnItm_Click appends, while Text also shows
                ' the rate.
                .Name = ItemsA
                .TextAlign = ContentAlignment.BottomCenter
                .BackgroundImageLayout = ImageLayout.Stretch
                .FlatStyle = FlatStyle.Flat
                ' Called once per button to advance the colour that the next line copies.
                Call colorbtn2_Click(sender, e)
                .BackColor = colorbtn2.BackColor
            End With
            FlowLayoutPanel2.Controls.Add(btnItm)
            AddHandler btnItm.Click, AddressOf BtnItm_Click
        Next
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' sender.tag and sender.Name are late-bound, so this works for any control that has those
    ''' members. For example, PresentRate "12.50", AddonPrice "0" and a Tag of "2.000" give
    ''' AddonPrice 2 and a total of 14.5, which "N2" then shows as "2.00" and "14.50".
    ''' </summary>
    Sub BtnItm_Click(sender As Object, e As EventArgs)

        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
            Dim Rate As String = sender.tag.ToString
            Dim n As String = sender.Name.ToString
            If MainTransaction2.RadioQuickPrint.Checked = True Then
                ItemNameTxt.AppendText("" & n & ", ")
            Else
                ItemNameTxt.AppendText("" & n & Environment.NewLine & "")
            End If
            AddonPrice.Text = Val(AddonPrice.Text) + Val(Rate)
            TotalLbl.Text = Val(PresentRate.Text) + Val(AddonPrice.Text)

            '''Decimal
            Dim DecStr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            PresentRate.Text = String.Format(DecStr, CDbl(PresentRate.Text))
            ' Removing the grouping commas lets Val read the full amounts on the next click.
            PresentRate.Text = PresentRate.Text.Replace(",", String.Empty)

            AddonPrice.Text = String.Format(DecStr, CDbl(AddonPrice.Text))
            AddonPrice.Text = AddonPrice.Text.Replace(",", String.Empty)

            TotalLbl.Text = String.Format(DecStr, CDbl(TotalLbl.Text))
            TotalLbl.Text = TotalLbl.Text.Replace(",", String.Empty)
            '''Decimals End
        End If
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
            Dim Rate As String = sender.tag.ToString
            Dim n As String = sender.Name.ToString
            ' In KOT mode the separator is always ", ", whatever the quick-print setting.
            ItemNameTxt.AppendText("" & n & ", ")
            AddonPrice.Text = Val(AddonPrice.Text) + Val(Rate)
            TotalLbl.Text = Val(PresentRate.Text) + Val(AddonPrice.Text)

            '''Decimal
            Dim DecStr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            PresentRate.Text = String.Format(DecStr, CDbl(PresentRate.Text))
            PresentRate.Text = PresentRate.Text.Replace(",", String.Empty)

            AddonPrice.Text = String.Format(DecStr, CDbl(AddonPrice.Text))
            AddonPrice.Text = AddonPrice.Text.Replace(",", String.Empty)

            TotalLbl.Text = String.Format(DecStr, CDbl(TotalLbl.Text))
            TotalLbl.Text = TotalLbl.Text.Replace(",", String.Empty)
            '''Decimals End
        End If
    End Sub

    ''' <summary>
    ''' Shared by the button and Timer1_Tick. The counter lives in colorbtn2.Text, and once it
    ''' reaches 10 it is set back to 1, so the next click gives 2.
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
        If colorbtn2.Text >= 10 Then
            colorbtn2.Text = 1
        End If

    End Sub

    ''' <summary>
    ''' TotalLbl becomes 0 rather than PresentRate; the next add-on click recomputes it from
    ''' PresentRate plus AddonPrice. TempName supplies the base name, followed by the same separator
    ''' rule used on load.
    ''' </summary>
    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
            If MainTransaction2.RadioQuickPrint.Checked = True Then
                AddonPrice.Text = 0
                TotalLbl.Text = 0
                ItemNameTxt.Text = TempName.Text
                ItemNameTxt.AppendText(", ")
            Else
                AddonPrice.Text = 0
                TotalLbl.Text = 0
                ItemNameTxt.Text = TempName.Text
                ItemNameTxt.AppendText("" & Environment.NewLine & "")
            End If
        End If
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
            AddonPrice.Text = 0
            TotalLbl.Text = 0
            ItemNameTxt.Text = TempName.Text
            ItemNameTxt.AppendText(", ")
        End If
    End Sub
End Class
