' Keeps each pair of a check box and a width text box in step with one grid column on
' MainTransaction2. The first eight pairs drive TransactionsTBLDataGridView columns 70, 71 and 96
' to 101, and the rest drive ItemHeadTblDataGridView columns 2, 3, 4, 11 and 12. A text whose Val
' is 0 means the column is hidden and the box is unticked, while any other value shows the column
' and passes the box's text to SetColumnWidth. The handlers write to their partner control, which
' raises the partner's event inside the current call before the rest of the handler runs.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three passes on the same box: fill in a default, apply or clear the text, then set
    ''' Visible from whatever text is left. Ticking an empty box works like this: Val("") is 0, so
    ''' the text becomes "100". That raises WCustomize2TextBox_TextChanged at once, which shows
    ''' column 70, calls SetColumnWidth and sets Checked to True. Checked is already True, so no new
    ''' event is raised, and control returns here, where the width is applied twice more.
    ''' </summary>
    Private Sub custom2chk_CheckedChanged(sender As Object, e As EventArgs) Handles custom2chk.CheckedChanged
        ' Val reads only the leading number, so "", "abc" and "0" all count as 0 here, while
        ' "120px" counts as 120.
        If Val(WCustomize2TextBox.Text) = 0 Then
            If custom2chk.Checked Then
                WCustomize2TextBox.Text = 100
            Else
                ' Unticking a box that reads 0 rewrites it as "0". If the text was already "0", no
                ' TextChanged follows. If it was "" or "abc", the change raises the text handler,
                ' which hides column 70.
                WCustomize2TextBox.Text = 0
            End If
        End If
        ' This block is also entered straight after the default above, since the box now holds
        ' 100. While ticked, the box's width is applied to the column and the box keeps its
        ' text.
        If Val(WCustomize2TextBox.Text) <> 0 Then
            If custom2chk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(70), WCustomize2TextBox.Text)
            Else
                ' Unticking with, say, "150" in the box ends up here. Writing 0 raises the text
                ' handler, which reads 0, sets Checked to False (unchanged, so no new event) and
                ' hides column 70 before the block below hides it again.
                WCustomize2TextBox.Text = 0
            End If
        End If
        ' Visibility follows the final text, not the check state. After the steps above, an
        ' unticked box always reads 0 and its column is hidden.
        If Val(WCustomize2TextBox.Text) = 0 Then
            ' Columns are picked by position in the grid's collection. Adding or moving a column
            ' before index 70 would make every line here act on a different column.
            MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(70), WCustomize2TextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs for typing and for each text written by custom2chk_CheckedChanged. On a zero reading
    ''' the check box is cleared before hiding, and on a nonzero reading it is ticked only after the
    ''' column is shown and sized.
    ''' </summary>
    Private Sub WCustomize2TextBox_TextChanged(sender As Object, e As EventArgs) Handles WCustomize2TextBox.TextChanged
        If Val(WCustomize2TextBox.Text) = 0 Then
            ' If the box was ticked, this raises custom2chk_CheckedChanged inside this call. When
            ' the user clears the text to "", that handler writes "0" back and re-enters this
            ' handler once more, so the box ends up holding "0" rather than staying empty.
            custom2chk.Checked = False
            ' This runs after any nested handlers from the line above, so column 70 ends up hidden
            ' whichever path they took.
            MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = False
        Else
            ' Setting Checked raises CheckedChanged only when the value actually changes. When it
            ' does, custom2chk_CheckedChanged runs after the Visible and Width lines below. That
            ' handler applies this box's width again and leaves its text as typed.
            MainTransaction2.TransactionsTBLDataGridView.Columns(70).Visible = True
            ' The raw text is passed on, not Val's number, so how "120px" or "12.5" turns into a
            ' width depends on SetColumnWidth.
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(70), WCustomize2TextBox.Text)
            custom2chk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same three-pass logic as custom2chk_CheckedChanged to WCustomize3TextBox and
    ''' column 71. The two pairs share no state, so each column is switched on its own.
    ''' </summary>
    Private Sub custom3chk_CheckedChanged(sender As Object, e As EventArgs) Handles custom3chk.CheckedChanged
        If Val(WCustomize3TextBox.Text) = 0 Then
            If custom3chk.Checked Then
                ' Example: the box is empty and the user ticks it. The text becomes "100", the
                ' text handler shows column 71, and the next If then reads 100 and applies it.
                WCustomize3TextBox.Text = 100
            Else
                WCustomize3TextBox.Text = 0
            End If
        End If
        ' Any nonzero Val counts as on here, negative ones such as "-20" included, and the text
        ' goes to SetColumnWidth as typed.
        If Val(WCustomize3TextBox.Text) <> 0 Then
            If custom3chk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(71), WCustomize3TextBox.Text)
            Else
                WCustomize3TextBox.Text = 0
            End If
        End If
        If Val(WCustomize3TextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(71), WCustomize3TextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the column-70 text handler for column 71, with custom3chk as the partner check box.
    ''' </summary>
    Private Sub WCustomize3TextBox_TextChanged(sender As Object, e As EventArgs) Handles WCustomize3TextBox.TextChanged
        If Val(WCustomize3TextBox.Text) = 0 Then
            ' When custom3chk is already unticked, setting False raises nothing, so text such as
            ' "abc" stays in the box while column 71 is hidden. Only a box that was ticked gets
            ' rewritten to "0".
            custom3chk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(71).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(71), WCustomize3TextBox.Text)
            custom3chk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives TransactionsTBLDataGridView column 96 from WUpdRetailPricePerTextBox. Ticking with
    ''' "80" already in the box skips the default, so 80 is kept; only a zero reading is replaced by
    ''' 100.
    ''' </summary>
    Private Sub Retailperchk_CheckedChanged(sender As Object, e As EventArgs) Handles Retailperchk.CheckedChanged
        If Val(WUpdRetailPricePerTextBox.Text) = 0 Then
            If Retailperchk.Checked Then
                WUpdRetailPricePerTextBox.Text = 100
            Else
                WUpdRetailPricePerTextBox.Text = 0
            End If
        End If
        If Val(WUpdRetailPricePerTextBox.Text) <> 0 Then
            If Retailperchk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(96), WUpdRetailPricePerTextBox.Text)
            Else
                ' This reset raises WUpdRetailPricePerTextBox_TextChanged, which hides column 96
                ' before the final block hides it again.
                WUpdRetailPricePerTextBox.Text = 0
            End If
        End If
        If Val(WUpdRetailPricePerTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(96), WUpdRetailPricePerTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Typing "75" into an unticked box shows column 96, sizes it, then ticks Retailperchk. That
    ''' raises Retailperchk_CheckedChanged, which keeps the "75" and sizes the column twice more.
    ''' </summary>
    Private Sub WUpdRetailPricePerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdRetailPricePerTextBox.TextChanged
        If Val(WUpdRetailPricePerTextBox.Text) = 0 Then
            Retailperchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(96).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(96), WUpdRetailPricePerTextBox.Text)
            Retailperchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for column 97, with WUpdRetailPriceAmtTextBox holding the width.
    ''' </summary>
    Private Sub retailamtchk_CheckedChanged(sender As Object, e As EventArgs) Handles retailamtchk.CheckedChanged
        If Val(WUpdRetailPriceAmtTextBox.Text) = 0 Then
            If retailamtchk.Checked Then
                ' Writing 100 here raises the text handler before the next If runs, so column 97
                ' is already visible when the width is applied below.
                WUpdRetailPriceAmtTextBox.Text = 100
            Else
                WUpdRetailPriceAmtTextBox.Text = 0
            End If
        End If
        If Val(WUpdRetailPriceAmtTextBox.Text) <> 0 Then
            If retailamtchk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(97), WUpdRetailPriceAmtTextBox.Text)
            Else
                WUpdRetailPriceAmtTextBox.Text = 0
            End If
        End If
        If Val(WUpdRetailPriceAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(97), WUpdRetailPriceAmtTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps retailamtchk and column 97 in line with each edit of WUpdRetailPriceAmtTextBox.
    ''' </summary>
    Private Sub WUpdRetailPriceAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdRetailPriceAmtTextBox.TextChanged
        If Val(WUpdRetailPriceAmtTextBox.Text) = 0 Then
            ' Clearing a ticked box re-enters this handler through retailamtchk_CheckedChanged,
            ' which writes "0", so the visible text changes while the user is still editing.
            retailamtchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(97).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(97), WUpdRetailPriceAmtTextBox.Text)
            retailamtchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for column 98, with WUpdWholesalePricePerTextBox holding the width.
    ''' </summary>
    Private Sub whperchk_CheckedChanged(sender As Object, e As EventArgs) Handles whperchk.CheckedChanged
        If Val(WUpdWholesalePricePerTextBox.Text) = 0 Then
            If whperchk.Checked Then
                WUpdWholesalePricePerTextBox.Text = 100
            Else
                WUpdWholesalePricePerTextBox.Text = 0
            End If
        End If
        If Val(WUpdWholesalePricePerTextBox.Text) <> 0 Then
            If whperchk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(98), WUpdWholesalePricePerTextBox.Text)
            Else
                ' Unticking resets the stored width, so re-ticking later starts from the 100
                ' default rather than the earlier value.
                WUpdWholesalePricePerTextBox.Text = 0
            End If
        End If
        If Val(WUpdWholesalePricePerTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(98), WUpdWholesalePricePerTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps whperchk and column 98 in line with each edit of WUpdWholesalePricePerTextBox.
    ''' </summary>
    Private Sub WUpdWholesalePricePerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdWholesalePricePerTextBox.TextChanged
        If Val(WUpdWholesalePricePerTextBox.Text) = 0 Then
            whperchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(98).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(98), WUpdWholesalePricePerTextBox.Text)
            whperchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for column 99, with WUpdWholesalePriceAmtTextBox holding the width.
    ''' </summary>
    Private Sub wholesaleamtchk_CheckedChanged(sender As Object, e As EventArgs) Handles wholesaleamtchk.CheckedChanged
        If Val(WUpdWholesalePriceAmtTextBox.Text) = 0 Then
            If wholesaleamtchk.Checked Then
                WUpdWholesalePriceAmtTextBox.Text = 100
            Else
                WUpdWholesalePriceAmtTextBox.Text = 0
            End If
        End If
        If Val(WUpdWholesalePriceAmtTextBox.Text) <> 0 Then
            If wholesaleamtchk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(99), WUpdWholesalePriceAmtTextBox.Text)
            Else
                WUpdWholesalePriceAmtTextBox.Text = 0
            End If
        End If
        ' Whatever the path, this last block decides column 99's Visible, so it must stay after
        ' the text has been defaulted or reset.
        If Val(WUpdWholesalePriceAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(99), WUpdWholesalePriceAmtTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps wholesaleamtchk and column 99 in line with each edit of WUpdWholesalePriceAmtTextBox.
    ''' </summary>
    Private Sub WUpdWholesalePriceAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdWholesalePriceAmtTextBox.TextChanged
        If Val(WUpdWholesalePriceAmtTextBox.Text) = 0 Then
            wholesaleamtchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(99).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(99), WUpdWholesalePriceAmtTextBox.Text)
            wholesaleamtchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for column 100, with WUpdMRPPerTextBox holding the width.
    ''' </summary>
    Private Sub mrpper_CheckedChanged(sender As Object, e As EventArgs) Handles mrpper.CheckedChanged
        If Val(WUpdMRPPerTextBox.Text) = 0 Then
            If mrpper.Checked Then
                WUpdMRPPerTextBox.Text = 100
            Else
                WUpdMRPPerTextBox.Text = 0
            End If
        End If
        If Val(WUpdMRPPerTextBox.Text) <> 0 Then
            If mrpper.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(100), WUpdMRPPerTextBox.Text)
            Else
                ' Example: with "90" in the box and mrpper unticked, the text becomes "0", the
                ' text handler hides column 100, and the last block finds 0 and keeps it hidden.
                WUpdMRPPerTextBox.Text = 0
            End If
        End If
        If Val(WUpdMRPPerTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(100), WUpdMRPPerTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps mrpper and column 100 in line with each edit of WUpdMRPPerTextBox.
    ''' </summary>
    Private Sub WUpdMRPPerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdMRPPerTextBox.TextChanged
        If Val(WUpdMRPPerTextBox.Text) = 0 Then
            mrpper.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(100).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(100), WUpdMRPPerTextBox.Text)
            mrpper.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for column 101, the last TransactionsTBLDataGridView column handled here, with
    ''' WUpdMRPAmtTextBox holding the width.
    ''' </summary>
    Private Sub mrpchk_CheckedChanged(sender As Object, e As EventArgs) Handles mrpchk.CheckedChanged
        If Val(WUpdMRPAmtTextBox.Text) = 0 Then
            If mrpchk.Checked Then
                WUpdMRPAmtTextBox.Text = 100
            Else
                WUpdMRPAmtTextBox.Text = 0
            End If
        End If
        If Val(WUpdMRPAmtTextBox.Text) <> 0 Then
            If mrpchk.Checked Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(101), WUpdMRPAmtTextBox.Text)
            Else
                WUpdMRPAmtTextBox.Text = 0
            End If
        End If
        If Val(WUpdMRPAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(101), WUpdMRPAmtTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps mrpchk and column 101 in line with each edit of WUpdMRPAmtTextBox.
    ''' </summary>
    Private Sub WUpdMRPAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUpdMRPAmtTextBox.TextChanged
        If Val(WUpdMRPAmtTextBox.Text) = 0 Then
            mrpchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(101).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(101), WUpdMRPAmtTextBox.Text)
            mrpchk.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' From here on the pairs act on ItemHeadTblDataGridView instead. This one drives its column 2
    ''' from WSearchDefLangTextBox, using the same default-apply-show passes.
    ''' </summary>
    Private Sub chkotherlang_CheckedChanged(sender As Object, e As EventArgs) Handles chkotherlang.CheckedChanged
        If Val(WSearchDefLangTextBox.Text) = 0 Then
            If chkotherlang.Checked Then
                WSearchDefLangTextBox.Text = 100
            Else
                WSearchDefLangTextBox.Text = 0
            End If
        End If
        If Val(WSearchDefLangTextBox.Text) <> 0 Then
            If chkotherlang.Checked Then
                ' The column index here belongs to ItemHeadTblDataGridView, so it is unrelated to
                ' the indexes used for TransactionsTBLDataGridView above.
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(2), WSearchDefLangTextBox.Text)
            Else
                WSearchDefLangTextBox.Text = 0
            End If
        End If
        If Val(WSearchDefLangTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(2), WSearchDefLangTextBox.Text)
        End If
    End Sub


    ''' <summary>
    ''' Keeps chkotherlang and ItemHeadTblDataGridView column 2 in line with each edit of
    ''' WSearchDefLangTextBox.
    ''' </summary>
    Private Sub WSearchDefLangTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchDefLangTextBox.TextChanged
        If Val(WSearchDefLangTextBox.Text) = 0 Then
            chkotherlang.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(2).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(2), WSearchDefLangTextBox.Text)
            chkotherlang.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ItemHeadTblDataGridView column 3, with WSearchItemCodeTextBox holding the
    ''' width.
    ''' </summary>
    Private Sub chkitmcode_CheckedChanged(sender As Object, e As EventArgs) Handles chkitmcode.CheckedChanged
        If Val(WSearchItemCodeTextBox.Text) = 0 Then
            If chkitmcode.Checked Then
                WSearchItemCodeTextBox.Text = 100
            Else
                WSearchItemCodeTextBox.Text = 0
            End If
        End If
        If Val(WSearchItemCodeTextBox.Text) <> 0 Then
            If chkitmcode.Checked Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(3), WSearchItemCodeTextBox.Text)
            Else
                WSearchItemCodeTextBox.Text = 0
            End If
        End If
        If Val(WSearchItemCodeTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(3), WSearchItemCodeTextBox.Text)
        End If
    End Sub


    ''' <summary>
    ''' Keeps chkitmcode and column 3 in line with each edit of WSearchItemCodeTextBox.
    ''' </summary>
    Private Sub WSearchItemCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchItemCodeTextBox.TextChanged
        If Val(WSearchItemCodeTextBox.Text) = 0 Then
            chkitmcode.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(3).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(3), WSearchItemCodeTextBox.Text)
            chkitmcode.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ItemHeadTblDataGridView column 4, with WSearchBarcodeTextBox holding the
    ''' width.
    ''' </summary>
    Private Sub chkbarcode_CheckedChanged(sender As Object, e As EventArgs) Handles chkbarcode.CheckedChanged
        If Val(WSearchBarcodeTextBox.Text) = 0 Then
            If chkbarcode.Checked Then
                WSearchBarcodeTextBox.Text = 100
            Else
                WSearchBarcodeTextBox.Text = 0
            End If
        End If
        If Val(WSearchBarcodeTextBox.Text) <> 0 Then
            If chkbarcode.Checked Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(4), WSearchBarcodeTextBox.Text)
            Else
                WSearchBarcodeTextBox.Text = 0
            End If
        End If
        If Val(WSearchBarcodeTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(4), WSearchBarcodeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps chkbarcode and column 4 in line with each edit of WSearchBarcodeTextBox.
    ''' </summary>
    Private Sub WSearchBarcodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchBarcodeTextBox.TextChanged
        If Val(WSearchBarcodeTextBox.Text) = 0 Then
            chkbarcode.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(4).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(4), WSearchBarcodeTextBox.Text)
            chkbarcode.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ItemHeadTblDataGridView column 11, with WSearchCostTextBox holding the
    ''' width.
    ''' </summary>
    Private Sub chkcost_CheckedChanged(sender As Object, e As EventArgs) Handles chkcost.CheckedChanged
        If Val(WSearchCostTextBox.Text) = 0 Then
            If chkcost.Checked Then
                WSearchCostTextBox.Text = 100
            Else
                WSearchCostTextBox.Text = 0
            End If
        End If
        If Val(WSearchCostTextBox.Text) <> 0 Then
            If chkcost.Checked Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(11), WSearchCostTextBox.Text)
            Else
                WSearchCostTextBox.Text = 0
            End If
        End If
        If Val(WSearchCostTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(11), WSearchCostTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keeps chkcost and column 11 in line with each edit of WSearchCostTextBox.
    ''' </summary>
    Private Sub WSearchCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchCostTextBox.TextChanged
        If Val(WSearchCostTextBox.Text) = 0 Then
            chkcost.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(11).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(11), WSearchCostTextBox.Text)
            chkcost.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same three passes for ItemHeadTblDataGridView column 12, driven by chkretail and
    ''' WSearchRetailTextBox.
    ''' </summary>
    Private Sub chkretail_CheckedChanged(sender As Object, e As EventArgs) Handles chkretail.CheckedChanged
        If Val(WSearchRetailTextBox.Text) = 0 Then
            If chkretail.Checked Then
                WSearchRetailTextBox.Text = 100
            Else
                WSearchRetailTextBox.Text = 0
            End If
        End If
        If Val(WSearchRetailTextBox.Text) <> 0 Then
            If chkretail.Checked Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(12), WSearchRetailTextBox.Text)
            Else
                ' Unticking with a nonzero width writes 0, so the last block below hides column
                ' 12.
                WSearchRetailTextBox.Text = 0
            End If
        End If
        If Val(WSearchRetailTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(12), WSearchRetailTextBox.Text)
        End If
    End Sub

End Class
End Namespace
