' Keeps nine columns of the MainTransaction2 form's TransactionsTBLDataGridView in step with pairs
' of checkboxes and width text boxes on this form. Each column has two handlers that drive each
' other: the checkbox handler writes a width into its text box, and the text box handler sets the
' checkbox, the column's Visible flag and its Width. A width that Val reads as 0 hides the column
' and clears the checkbox. Any other value shows the column, no narrower than its MinimumWidth.
' Setting Text or Checked inside one handler raises the other at once, so each handler's later
' steps see values already changed by that nested run.
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

#Region "WIDTH ITEM CODE TEXT BOX"
    ''' <summary>
    ''' Shows or hides grid column 17 when the checkbox is toggled, in three steps that each re-read
    ''' the text box. The text box's TextChanged handler runs inside each Text assignment below.
    ''' </summary>
    Private Sub ItemCodeChk_CheckedChanged(sender As Object, e As EventArgs) Handles ItemCodeChk.CheckedChanged
        ' A box reading 0 gets a starting value of 100 when checked. Its TextChanged then shows
        ' the column at Max(MinimumWidth, 100), so the next block sees a non-zero value.
        If Val(WItemCodeTextBox.Text) = 0 Then
            If ItemCodeChk.Checked = True Then WItemCodeTextBox.Text = 100 Else WItemCodeTextBox.Text = 0
        End If
        ' Once the box is non-zero, a checked box is overwritten with the column's current width,
        ' and an unchecked one is reset to 0. Example: checked, box "0", MinimumWidth 150: step
        ' one gives "100" and a width of 150, and this step then rewrites the box to "150".
        If Val(WItemCodeTextBox.Text) <> 0 Then
            If ItemCodeChk.Checked = True Then WItemCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(17).Width) Else WItemCodeTextBox.Text = 0
        End If
        ' Applies the final value to the column. Width takes the Double from Val, so "12.6"
        ' becomes 13 under VB's rounding conversion.
        If Val(WItemCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Width = Val(WItemCodeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every edit to the width box, including the assignments made by
    ''' ItemCodeChk_CheckedChanged, and keeps column 17 and the checkbox in step with the typed
    ''' value.
    ''' </summary>
    Private Sub WItemCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WItemCodeTextBox.TextChanged
        ' Val reads only a leading number, so an empty box or text such as "abc" counts as 0 and
        ' hides the column. "120px" counts as 120.
        If Val(WItemCodeTextBox.Text) = 0 Then
            ItemCodeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = False
        Else
            ' Changing Checked here raises ItemCodeChk_CheckedChanged before the next lines run.
            ' Example: typing "8" into a box at 0 ticks the box, and that handler replaces the
            ' text with the column's earlier width, say "100". This handler then goes on and
            ' applies 100, not 8.
            ItemCodeChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True
            ' Math.Max keeps a typed width from going below the column's MinimumWidth. A negative
            ' entry such as "-5" is non-zero, so it shows the column at MinimumWidth and ticks the
            ' box.
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(17).MinimumWidth, Val(WItemCodeTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH BAR CODE TEXT BOX"
    ''' <summary>
    ''' Same three-step sequence as ItemCodeChk_CheckedChanged, applied to grid column 18 and
    ''' WBarCodeTextBox.
    ''' </summary>
    Private Sub BarcodeChk_CheckedChanged(sender As Object, e As EventArgs) Handles BarcodeChk.CheckedChanged
        If Val(WBarCodeTextBox.Text) = 0 Then
            If BarcodeChk.Checked = True Then WBarCodeTextBox.Text = 100 Else WBarCodeTextBox.Text = 0
        End If
        If Val(WBarCodeTextBox.Text) <> 0 Then
            ' Ticking with a non-zero box discards the box's value and takes the column's own
            ' width instead. Unticking writes 0, which re-enters WBarCodeTextBox_TextChanged and
            ' hides the column there first.
            If BarcodeChk.Checked = True Then WBarCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(18).Width) Else WBarCodeTextBox.Text = 0
        End If
        If Val(WBarCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Width = Val(WBarCodeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors WItemCodeTextBox_TextChanged for column 18. Setting BarcodeChk.Checked re-enters
    ''' BarcodeChk_CheckedChanged only when the checked state actually changes.
    ''' </summary>
    Private Sub WBarCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WBarCodeTextBox.TextChanged
        If Val(WBarCodeTextBox.Text) = 0 Then
            BarcodeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = False
        Else
            BarcodeChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(18).MinimumWidth, Val(WBarCodeTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH BATCH CODE TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 24 through WBatchCodeTextBox, starting at 100 when the box reads 0.
    ''' </summary>
    Private Sub BatchChk_CheckedChanged(sender As Object, e As EventArgs) Handles BatchChk.CheckedChanged
        If Val(WBatchCodeTextBox.Text) = 0 Then
            If BatchChk.Checked = True Then WBatchCodeTextBox.Text = 100 Else WBatchCodeTextBox.Text = 0
        End If
        If Val(WBatchCodeTextBox.Text) <> 0 Then
            If BatchChk.Checked = True Then WBatchCodeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(24).Width) Else WBatchCodeTextBox.Text = 0
        End If
        If Val(WBatchCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Width = Val(WBatchCodeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 24. Zero, blank or non-numeric text hides it; anything else shows it
    ''' at Max(MinimumWidth, value).
    ''' </summary>
    Private Sub WBatchCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WBatchCodeTextBox.TextChanged
        If Val(WBatchCodeTextBox.Text) = 0 Then
            BatchChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = False
        Else
            BatchChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(24).MinimumWidth, Val(WBatchCodeTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH DISCOUNT % TEXT BOX"
    ''' <summary>
    ''' Column 32 is paired with DiscountPerChk and WDiscPerPerQtyTextBox. The checkbox and text box
    ''' names do not share a stem here, so match the handlers by the grid column index.
    ''' </summary>
    Private Sub DiscountPerChk_CheckedChanged(sender As Object, e As EventArgs) Handles DiscountPerChk.CheckedChanged
        If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
            If DiscountPerChk.Checked = True Then WDiscPerPerQtyTextBox.Text = 100 Else WDiscPerPerQtyTextBox.Text = 0
        End If
        If Val(WDiscPerPerQtyTextBox.Text) <> 0 Then
            If DiscountPerChk.Checked = True Then WDiscPerPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(32).Width) Else WDiscPerPerQtyTextBox.Text = 0
        End If
        If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Width = Val(WDiscPerPerQtyTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps DiscountPerChk and column 32 in step with WDiscPerPerQtyTextBox. Unticking the box
    ''' with "0" only hides the column, because the re-entered checkbox handler leaves a 0 box as 0.
    ''' </summary>
    Private Sub WDiscPerPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDiscPerPerQtyTextBox.TextChanged
        If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
            DiscountPerChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = False
        Else
            DiscountPerChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(32).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(32).MinimumWidth, Val(WDiscPerPerQtyTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH DISCOUNT AMOUNT TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 33 through WDiscAmtPerQtyTextBox, using the same starting value of 100
    ''' and the same copy-back of the column width.
    ''' </summary>
    Private Sub DiscountAmtChk_CheckedChanged(sender As Object, e As EventArgs) Handles DiscountAmtChk.CheckedChanged
        If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
            If DiscountAmtChk.Checked = True Then WDiscAmtPerQtyTextBox.Text = 100 Else WDiscAmtPerQtyTextBox.Text = 0
        End If
        If Val(WDiscAmtPerQtyTextBox.Text) <> 0 Then
            If DiscountAmtChk.Checked = True Then WDiscAmtPerQtyTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(33).Width) Else WDiscAmtPerQtyTextBox.Text = 0
        End If
        If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Width = Val(WDiscAmtPerQtyTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 33. Clearing the box unticks DiscountAmtChk, whose handler writes "0"
    ''' back before this handler hides the column.
    ''' </summary>
    Private Sub WDiscAmtPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDiscAmtPerQtyTextBox.TextChanged
        If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
            DiscountAmtChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = False
        Else
            DiscountAmtChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(33).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(33).MinimumWidth, Val(WDiscAmtPerQtyTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH COST PRICE TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 50 through WCostRateTextBox. The width finally applied is whatever the
    ''' column reports after the nested TextChanged has clamped it.
    ''' </summary>
    Private Sub CostPriceChk_CheckedChanged(sender As Object, e As EventArgs) Handles CostPriceChk.CheckedChanged
        If Val(WCostRateTextBox.Text) = 0 Then
            If CostPriceChk.Checked = True Then WCostRateTextBox.Text = 100 Else WCostRateTextBox.Text = 0
        End If
        If Val(WCostRateTextBox.Text) <> 0 Then
            If CostPriceChk.Checked = True Then WCostRateTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(50).Width) Else WCostRateTextBox.Text = 0
        End If
        If Val(WCostRateTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Width = Val(WCostRateTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 50. Example: MinimumWidth 5, box "80": the box is ticked and the
    ''' column is shown 80 wide.
    ''' </summary>
    Private Sub WCostRateTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCostRateTextBox.TextChanged
        If Val(WCostRateTextBox.Text) = 0 Then
            CostPriceChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = False
        Else
            CostPriceChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(50).MinimumWidth, Val(WCostRateTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH COST PRICE PLUS TAX TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 116, which is far from the other indices, through WCostPlusTaxTextBox.
    ''' The column must exist in the grid, or each access here throws.
    ''' </summary>
    Private Sub CostPlusTaxChk_CheckedChanged(sender As Object, e As EventArgs) Handles CostPlusTaxChk.CheckedChanged
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            If CostPlusTaxChk.Checked = True Then WCostPlusTaxTextBox.Text = 100 Else WCostPlusTaxTextBox.Text = 0
        End If
        If Val(WCostPlusTaxTextBox.Text) <> 0 Then
            If CostPlusTaxChk.Checked = True Then WCostPlusTaxTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(116).Width) Else WCostPlusTaxTextBox.Text = 0
        End If
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Width = Val(WCostPlusTaxTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 116, with the same rules: 0 hides the column and unticks, and other
    ''' values show it, clamped to MinimumWidth.
    ''' </summary>
    Private Sub WCostPlusTaxTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCostPlusTaxTextBox.TextChanged
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            CostPlusTaxChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = False
        Else
            CostPlusTaxChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(116).MinimumWidth, Val(WCostPlusTaxTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH Employee TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 10 through WEmployeeTextBox, using the same 0 → 100 → column-width
    ''' sequence as the other checkboxes.
    ''' </summary>
    Private Sub EmployeeChk_CheckedChanged(sender As Object, e As EventArgs) Handles EmployeeChk.CheckedChanged
        If Val(WEmployeeTextBox.Text) = 0 Then
            If EmployeeChk.Checked = True Then WEmployeeTextBox.Text = 100 Else WEmployeeTextBox.Text = 0
        End If
        If Val(WEmployeeTextBox.Text) <> 0 Then
            If EmployeeChk.Checked = True Then WEmployeeTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(10).Width) Else WEmployeeTextBox.Text = 0
        End If
        If Val(WEmployeeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Width = Val(WEmployeeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 10 and EmployeeChk, following the pattern of
    ''' WItemCodeTextBox_TextChanged.
    ''' </summary>
    Private Sub WEmployeeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WEmployeeTextBox.TextChanged
        If Val(WEmployeeTextBox.Text) = 0 Then
            EmployeeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = False
        Else
            EmployeeChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(10).MinimumWidth, Val(WEmployeeTextBox.Text))
        End If
    End Sub

#End Region
#Region "WIDTH LINE DISCRIPTION TEXT BOX"
    ''' <summary>
    ''' Toggles grid column 56 through WLineDescriptionTextBox. The checkbox is LineDiscChk, so the
    ''' link runs through the Handles clauses and column index rather than through the names.
    ''' </summary>
    Private Sub LineDiscChk_CheckedChanged(sender As Object, e As EventArgs) Handles LineDiscChk.CheckedChanged
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            If LineDiscChk.Checked = True Then WLineDescriptionTextBox.Text = 100 Else WLineDescriptionTextBox.Text = 0
        End If
        If Val(WLineDescriptionTextBox.Text) <> 0 Then
            If LineDiscChk.Checked = True Then WLineDescriptionTextBox.Text = Val(MainTransaction2.TransactionsTBLDataGridView.Columns(56).Width) Else WLineDescriptionTextBox.Text = 0
        End If
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Width = Val(WLineDescriptionTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Text edits for column 56. As with the other pairs, the column index here must match the one
    ''' in LineDiscChk_CheckedChanged, or the checkbox and the text box will drive different
    ''' columns.
    ''' </summary>
    Private Sub WLineDescriptionTextBox_TextChanged(sender As Object, e As EventArgs) Handles WLineDescriptionTextBox.TextChanged
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            LineDiscChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = False
        Else
            LineDiscChk.Checked = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Width = Math.Max(MainTransaction2.TransactionsTBLDataGridView.Columns(56).MinimumWidth, Val(WLineDescriptionTextBox.Text))
        End If
    End Sub

#End Region

End Class
