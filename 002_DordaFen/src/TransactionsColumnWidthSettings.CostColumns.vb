' Keeps text boxes and check boxes on this form in step with the visibility and width of columns
' in two grids on MainTransaction2: ItemHeadTblDataGridView and TransactionsTBLDataGridView. Each
' text box holds a width for one column, or for two in the picture case, and its check box shows
' or hides that column. Text that Val reads as 0 means hidden; any other value makes the column
' visible and is passed to SetColumnWidth. Ticking a box whose text reads as 0 writes a default of
' 100, and unticking writes 0. Each handler writes to its partner control, so the paired
' TextChanged and CheckedChanged handlers run inside each other and a width can be applied more
' than once per change.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits Form

    ''' <summary>
    ''' Val reads only the leading number of the text. Empty text, letters or "0" all give 0 and
    ''' hide column 12 of the item grid, while "12abc" counts as 12.
    ''' </summary>
    Private Sub WSearchRetailTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchRetailTextBox.TextChanged
        If Val(WSearchRetailTextBox.Text) = 0 Then
            ' The text is left as typed here, so non-numeric text such as "abc" stays in the box
            ' while the column is hidden and the box unticked.
            chkretail.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = False
        Else
            ' Changing Checked from False raises the box's CheckedChanged event after the width
            ' below is set.
            MainTransaction2.ItemHeadTblDataGridView.Columns(12).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(12), WSearchRetailTextBox.Text)
            chkretail.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Runs when the box for column 13 of the item grid is ticked or unticked. For example, ticking
    ''' with an empty text box writes 100. That assignment raises TextChanged, which shows the
    ''' column and sets its width before control returns here.
    ''' </summary>
    Private Sub chkwholesale_CheckedChanged(sender As Object, e As EventArgs) Handles chkwholesale.CheckedChanged
        If Val(WSearchWholeSaleTextBox.Text) = 0 Then
            If chkwholesale.Checked = True Then
                ' The Integer 100 is converted to the string "100" on assignment. Checked is
                ' already True at this point, so the nested TextChanged sets it to True again
                ' without raising this handler a second time.
                WSearchWholeSaleTextBox.Text = 100
            Else
                ' Unticking when the text reads as 0 still writes "0", which turns text such as
                ' "abc" or an empty box into 0, a value TextChanged reads as hidden.
                WSearchWholeSaleTextBox.Text = 0
            End If

        End If
        ' Reached both after the default above and when a width was already present. Ticked, the
        ' text is applied to the column within its limits and stays as typed. Unticked, the text
        ' goes to 0, and TextChanged then hides the column.
        If Not Val(WSearchWholeSaleTextBox.Text) = 0 Then

            If chkwholesale.Checked = True Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(13), WSearchWholeSaleTextBox.Text)
            Else
                WSearchWholeSaleTextBox.Text = 0
            End If
        End If
        ' Visibility is decided again from the text alone, so the column matches the box whatever
        ' the nested TextChanged already did. A ticked box holding "80" ends visible, with "80"
        ' passed to SetColumnWidth once more.
        If Val(WSearchWholeSaleTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(13), WSearchWholeSaleTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Typing a width is enough to show the column. The check box is ticked as a result of the
    ''' typing and does not need to be ticked first.
    ''' </summary>
    Private Sub WSearchWholeSaleTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchWholeSaleTextBox.TextChanged
        If Val(WSearchWholeSaleTextBox.Text) = 0 Then
            ' Setting Checked to False when it is already False raises no CheckedChanged. Clearing
            ' the text while the box is unticked therefore only hides the column.
            chkwholesale.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = False
        Else
            ' Turning Checked from False to True raises chkwholesale_CheckedChanged. That handler
            ' applies this box's text to the column again and leaves the text as typed.
            MainTransaction2.ItemHeadTblDataGridView.Columns(13).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(13), WSearchWholeSaleTextBox.Text)
            chkwholesale.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the wholesale handler, for column 14 of the item grid and
    ''' WSearchMRPTextBox. Unticking with "60" in the box takes the second block and writes "0". The
    ''' nested TextChanged then hides the column, and the last block hides it again.
    ''' </summary>
    Private Sub chkmrp_CheckedChanged(sender As Object, e As EventArgs) Handles chkmrp.CheckedChanged
        If Val(WSearchMRPTextBox.Text) = 0 Then
            If chkmrp.Checked = True Then
                ' The default only fills an empty or zero box, so the MRP column appears at 100
                ' the first time it is ticked.
                WSearchMRPTextBox.Text = 100
            Else
                WSearchMRPTextBox.Text = 0
            End If

        End If
        If Not Val(WSearchMRPTextBox.Text) = 0 Then

            If chkmrp.Checked = True Then
                SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(14), WSearchMRPTextBox.Text)
            Else
                WSearchMRPTextBox.Text = 0
            End If
        End If
        If Val(WSearchMRPTextBox.Text) = 0 Then
            MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(14), WSearchMRPTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Works with chkmrp_CheckedChanged. A nonzero entry while the box is unticked shows column 14
    ''' here, then shows it again through that handler once Checked changes to True.
    ''' </summary>
    Private Sub WSearchMRPTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSearchMRPTextBox.TextChanged
        If Val(WSearchMRPTextBox.Text) = 0 Then
            chkmrp.Checked = False
            MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = False
        Else
            MainTransaction2.ItemHeadTblDataGridView.Columns(14).Visible = True
            SetColumnWidth(MainTransaction2.ItemHeadTblDataGridView.Columns(14), WSearchMRPTextBox.Text)
            chkmrp.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The cost rate belongs to column 50 of TransactionsTBLDataGridView, not to the item grid the
    ''' handlers above use. A default of 100 is written only when the text reads as 0.
    ''' </summary>
    Private Sub CostPriceChk_CheckedChanged(sender As Object, e As EventArgs) Handles CostPriceChk.CheckedChanged
        If Val(WCostRateTextBox.Text) = 0 Then
            If CostPriceChk.Checked = True Then
                WCostRateTextBox.Text = 100
            Else
                WCostRateTextBox.Text = 0
            End If

        End If
        ' A width already in the box, such as "120", is kept when the box is ticked and is not
        ' replaced by the default.
        If Not Val(WCostRateTextBox.Text) = 0 Then

            If CostPriceChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(50), WCostRateTextBox.Text)
            Else
                WCostRateTextBox.Text = 0
            End If
        End If
        If Val(WCostRateTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(50), WCostRateTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CostPriceChk_CheckedChanged for column 50. Both handlers must use the same column
    ''' index, or the box and the column shown would drift apart.
    ''' </summary>
    Private Sub WCostRateTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCostRateTextBox.TextChanged
        If Val(WCostRateTextBox.Text) = 0 Then
            CostPriceChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(50).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(50), WCostRateTextBox.Text)
            CostPriceChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 116 of the transactions grid from WCostPlusTaxTextBox, with the same tick,
    ''' default and untick rules as the other pairs.
    ''' </summary>
    Private Sub CostPlusTaxChk_CheckedChanged(sender As Object, e As EventArgs) Handles CostPlusTaxChk.CheckedChanged
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            If CostPlusTaxChk.Checked = True Then
                WCostPlusTaxTextBox.Text = 100
            Else
                WCostPlusTaxTextBox.Text = 0
            End If

        End If
        If Not Val(WCostPlusTaxTextBox.Text) = 0 Then

            If CostPlusTaxChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(116), WCostPlusTaxTextBox.Text)
            Else
                ' Writing "0" here raises WCostPlusTaxTextBox_TextChanged, which hides column 116
                ' before the block below hides it again.
                WCostPlusTaxTextBox.Text = 0
            End If
        End If
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(116), WCostPlusTaxTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Any text Val reads as nonzero counts as shown, including a negative number such as "-5", and
    ''' it is passed to SetColumnWidth as typed.
    ''' </summary>
    Private Sub WCostPlusTaxTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCostPlusTaxTextBox.TextChanged
        If Val(WCostPlusTaxTextBox.Text) = 0 Then
            CostPlusTaxChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(116).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(116), WCostPlusTaxTextBox.Text)
            CostPlusTaxChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 111 of the transactions grid from WFreeQtyTextBox. Ticking with an empty box
    ''' leaves "100" in the text box and the column visible.
    ''' </summary>
    Private Sub freeqtychk_CheckedChanged(sender As Object, e As EventArgs) Handles freeqtychk.CheckedChanged
        If Val(WFreeQtyTextBox.Text) = 0 Then
            If freeqtychk.Checked = True Then
                WFreeQtyTextBox.Text = 100
            Else
                WFreeQtyTextBox.Text = 0
            End If

        End If
        If Not Val(WFreeQtyTextBox.Text) = 0 Then

            If freeqtychk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(111), WFreeQtyTextBox.Text)
            Else
                WFreeQtyTextBox.Text = 0
            End If
        End If
        If Val(WFreeQtyTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(111), WFreeQtyTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with freeqtychk_CheckedChanged for column 111. Zero or non-numeric text unticks the
    ''' box and hides the column.
    ''' </summary>
    Private Sub WFreeQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WFreeQtyTextBox.TextChanged
        If Val(WFreeQtyTextBox.Text) = 0 Then
            freeqtychk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(111).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(111), WFreeQtyTextBox.Text)
            freeqtychk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 112 of the transactions grid from WFreeAmtTextBox. The three blocks run in
    ''' order: default the text, apply or clear it, then set visibility from the result.
    ''' </summary>
    Private Sub freeamtchk_CheckedChanged(sender As Object, e As EventArgs) Handles freeamtchk.CheckedChanged
        If Val(WFreeAmtTextBox.Text) = 0 Then
            If freeamtchk.Checked = True Then
                WFreeAmtTextBox.Text = 100
            Else
                WFreeAmtTextBox.Text = 0
            End If

        End If
        If Not Val(WFreeAmtTextBox.Text) = 0 Then

            If freeamtchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(112), WFreeAmtTextBox.Text)
            Else
                WFreeAmtTextBox.Text = 0
            End If
        End If
        If Val(WFreeAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(112), WFreeAmtTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with freeamtchk_CheckedChanged for column 112. A typed width is applied here before
    ''' the box is ticked, so the column is already visible when that handler runs.
    ''' </summary>
    Private Sub WFreeAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WFreeAmtTextBox.TextChanged
        If Val(WFreeAmtTextBox.Text) = 0 Then
            freeamtchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(112).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(112), WFreeAmtTextBox.Text)
            freeamtchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 10 of the transactions grid from WEmployeeTextBox, following the same
    ''' default-100 and reset-to-0 rules.
    ''' </summary>
    Private Sub EmployeeChk_CheckedChanged(sender As Object, e As EventArgs) Handles EmployeeChk.CheckedChanged
        If Val(WEmployeeTextBox.Text) = 0 Then
            If EmployeeChk.Checked = True Then
                WEmployeeTextBox.Text = 100
            Else
                WEmployeeTextBox.Text = 0
            End If

        End If
        If Not Val(WEmployeeTextBox.Text) = 0 Then

            If EmployeeChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(10), WEmployeeTextBox.Text)
            Else
                WEmployeeTextBox.Text = 0
            End If
        End If
        If Val(WEmployeeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(10), WEmployeeTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with EmployeeChk_CheckedChanged for column 10. An entry such as "0.0" also reads as 0
    ''' and hides the column.
    ''' </summary>
    Private Sub WEmployeeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WEmployeeTextBox.TextChanged
        If Val(WEmployeeTextBox.Text) = 0 Then
            EmployeeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(10).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(10), WEmployeeTextBox.Text)
            EmployeeChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' LineDiscChk is paired with WLineDescriptionTextBox and column 56 through this handler and
    ''' the TextChanged handler below, even though their names differ.
    ''' </summary>
    Private Sub LineDiscChk_CheckedChanged(sender As Object, e As EventArgs) Handles LineDiscChk.CheckedChanged
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            If LineDiscChk.Checked = True Then
                WLineDescriptionTextBox.Text = 100
            Else
                WLineDescriptionTextBox.Text = 0
            End If

        End If
        If Not Val(WLineDescriptionTextBox.Text) = 0 Then

            If LineDiscChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(56), WLineDescriptionTextBox.Text)
            Else
                WLineDescriptionTextBox.Text = 0
            End If
        End If
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(56), WLineDescriptionTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Any change to the text, including each keystroke, reapplies column 56's width or hides it.
    ''' For example, typing "150" passes "1", then "15", then "150".
    ''' </summary>
    Private Sub WLineDescriptionTextBox_TextChanged(sender As Object, e As EventArgs) Handles WLineDescriptionTextBox.TextChanged
        If Val(WLineDescriptionTextBox.Text) = 0 Then
            LineDiscChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(56).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(56), WLineDescriptionTextBox.Text)
            LineDiscChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 76 of the transactions grid from WStockLocationTextBox.
    ''' </summary>
    Private Sub StockLocChk_CheckedChanged(sender As Object, e As EventArgs) Handles StockLocChk.CheckedChanged
        If Val(WStockLocationTextBox.Text) = 0 Then
            If StockLocChk.Checked = True Then
                WStockLocationTextBox.Text = 100
            Else
                WStockLocationTextBox.Text = 0
            End If

        End If
        If Not Val(WStockLocationTextBox.Text) = 0 Then

            If StockLocChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(76), WStockLocationTextBox.Text)
            Else
                WStockLocationTextBox.Text = 0
            End If
        End If
        If Val(WStockLocationTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(76).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(76).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(76), WStockLocationTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with StockLocChk_CheckedChanged for column 76. Typing "0" in a ticked box unticks it,
    ''' and the nested handler then writes "0" over the text.
    ''' </summary>
    Private Sub WStockLocationTextBox_TextChanged(sender As Object, e As EventArgs) Handles WStockLocationTextBox.TextChanged
        If Val(WStockLocationTextBox.Text) = 0 Then
            StockLocChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(76).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(76).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(76), WStockLocationTextBox.Text)
            StockLocChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' One box and one text box control two columns, 129 and 130. Ticking with an empty box writes
    ''' 100, and both columns then show with that width.
    ''' </summary>
    Private Sub PictureChk_CheckedChanged(sender As Object, e As EventArgs) Handles PictureChk.CheckedChanged
        If Val(WPictureTextBox.Text) = 0 Then
            If PictureChk.Checked = True Then
                WPictureTextBox.Text = 100
            Else
                WPictureTextBox.Text = 0
            End If

        End If
        If Not Val(WPictureTextBox.Text) = 0 Then

            If PictureChk.Checked = True Then
                ' The text is applied to column 129 here. Column 130 is set from that same text
                ' below, so both end up the same width.
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(129), WPictureTextBox.Text)
            Else
                WPictureTextBox.Text = 0
            End If
        End If
        ' Both picture columns are shown or hidden together, so a zero width in the single text
        ' box removes both.
        If Val(WPictureTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(129).Visible = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(130).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(129).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(129), WPictureTextBox.Text)
            MainTransaction2.TransactionsTBLDataGridView.Columns(130).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(130), WPictureTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Columns 129 and 130 are set before PictureChk is ticked, so both are already visible when
    ''' the nested CheckedChanged runs.
    ''' </summary>
    Private Sub WPictureTextBox_TextChanged(sender As Object, e As EventArgs) Handles WPictureTextBox.TextChanged
        If Val(WPictureTextBox.Text) = 0 Then
            PictureChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(129).Visible = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(130).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(129).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(129), WPictureTextBox.Text)
            MainTransaction2.TransactionsTBLDataGridView.Columns(130).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(130), WPictureTextBox.Text)
            PictureChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 127 of the transactions grid from WLandingCostTextBox, with the same default
    ''' and reset rules as the other pairs.
    ''' </summary>
    Private Sub LandingCostChk_CheckedChanged(sender As Object, e As EventArgs) Handles LandingCostChk.CheckedChanged
        If Val(WLandingCostTextBox.Text) = 0 Then
            If LandingCostChk.Checked = True Then
                WLandingCostTextBox.Text = 100
            Else
                WLandingCostTextBox.Text = 0
            End If

        End If
        If Not Val(WLandingCostTextBox.Text) = 0 Then

            If LandingCostChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(127), WLandingCostTextBox.Text)
            Else
                WLandingCostTextBox.Text = 0
            End If
        End If
        If Val(WLandingCostTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(127).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(127).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(127), WLandingCostTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with LandingCostChk_CheckedChanged for column 127. Its visibility follows whether Val
    ''' reads the text as 0.
    ''' </summary>
    Private Sub WLandingCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WLandingCostTextBox.TextChanged
        If Val(WLandingCostTextBox.Text) = 0 Then
            LandingCostChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(127).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(127).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(127), WLandingCostTextBox.Text)
            LandingCostChk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Drives column 125 of the transactions grid from WAverageCostTextBox. Unticking writes "0",
    ''' so unticking and ticking again brings the column back at the default 100, not at the earlier
    ''' width.
    ''' </summary>
    Private Sub AvgCostChk_CheckedChanged(sender As Object, e As EventArgs) Handles AvgCostChk.CheckedChanged
        If Val(WAverageCostTextBox.Text) = 0 Then
            If AvgCostChk.Checked = True Then
                WAverageCostTextBox.Text = 100
            Else
                WAverageCostTextBox.Text = 0
            End If

        End If
        If Not Val(WAverageCostTextBox.Text) = 0 Then

            If AvgCostChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(125), WAverageCostTextBox.Text)
            Else
                WAverageCostTextBox.Text = 0
            End If
        End If
        If Val(WAverageCostTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(125).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(125).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(125), WAverageCostTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pairs with AvgCostChk_CheckedChanged for column 125. This is the last pair, and it follows
    ''' the same show, apply and tick order as the others.
    ''' </summary>
    Private Sub WAverageCostTextBox_TextChanged(sender As Object, e As EventArgs) Handles WAverageCostTextBox.TextChanged
        If Val(WAverageCostTextBox.Text) = 0 Then
            AvgCostChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(125).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(125).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(125), WAverageCostTextBox.Text)
            AvgCostChk.Checked = True
        End If
    End Sub

End Class
End Namespace
