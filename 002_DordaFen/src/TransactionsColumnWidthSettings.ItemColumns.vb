' Lets the user show, hide and size thirteen columns of the transactions grid on MainTransaction2,
' each through a check box paired with a width text box. Each pair has two handlers that keep one
' rule: a box that Val reads as 0 means the column is hidden and the check box unticked, and any
' other value means the column is shown, ticked and sized through SetColumnWidth. The two handlers
' of a pair drive each other. Ticking with a 0 width writes a starting width, which raises
' TextChanged, and typing a nonzero width ticks the box, which raises CheckedChanged. Each pair
' uses one fixed grid column index in both of its handlers, so those indexes must follow the
' grid's column order.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ' Shows a typed width on its column, kept within what the grid accepts.
    Private Shared Sub SetColumnWidth(column As DataGridViewColumn, text As String)
        ' Val returns a Double, so Max and Min work in Double and the result is rounded when
        ' stored in the Integer Width. "-5" gives the column's MinimumWidth, "70000" gives 65536,
        ' and "80.5" gives 80 because the conversion rounds halves to even.
        column.Width = Math.Min(65536, Math.Max(column.MinimumWidth, Val(text)))
    End Sub

    ''' <summary>
    ''' Three steps, in this order: give a 0 box a starting width, then apply the box to the grid,
    ''' then apply the box to the column. A Text assignment that changes the text re-enters
    ''' WSnoTextBox_TextChanged, which already applies visibility and width, so the last step
    ''' repeats what that handler did.
    ''' </summary>
    Private Sub SerialNochk_CheckedChanged(sender As Object, e As EventArgs) Handles SerialNochk.CheckedChanged

        ' When ticked, writing 50 raises WSnoTextBox_TextChanged, which shows column 14 at width
        ' 50 and sets Checked to True. As it is already True, CheckedChanged is not raised a
        ' second time.
        If Val(WSnoTextBox.Text) = 0 Then
            If SerialNochk.Checked = True Then
                WSnoTextBox.Text = 50
            Else
                ' When unticked and the box is empty or non-numeric, this turns it into "0", and
                ' that text change re-enters TextChanged, which hides the column. A box already
                ' showing "0" is unchanged, so no event fires.
                WSnoTextBox.Text = 0
            End If
        End If

        ' This runs after the default step, so a fresh 50 reaches here too. When ticked, any
        ' nonzero box is applied to the grid column within its limits and the box keeps what was
        ' typed. When unticked, 0 is written, which hides the column through TextChanged.
        If Not Val(WSnoTextBox.Text) = 0 Then
            If SerialNochk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(14), WSnoTextBox.Text)
            Else
                ' A width typed before unticking is lost here. Unticking with "120" in the box
                ' leaves "0", so ticking again later starts from 50, not 120.
                WSnoTextBox.Text = 0
            End If
        End If

        ' This final pass sets the column from the box whatever path led here, so the column
        ' matches the box even when no Text assignment changed anything.
        If Val(WSnoTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(14), WSnoTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val reads leading digits and ignores the rest, so "" or "abc" give 0 and hide the column,
    ''' and "120px" gives 120. A fractional value such as "80.6" is rounded when assigned to Width,
    ''' giving 81. SetColumnWidth keeps the width between the column's MinimumWidth and 65536,
    ''' outside which DataGridViewColumn.Width throws, so a first digit such as "1" shows the column
    ''' at its minimum width.
    ''' </summary>
    Private Sub WSnoTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSnoTextBox.TextChanged

        If Val(WSnoTextBox.Text) = 0 Then
            ' If the check box was ticked, unticking it here raises SerialNochk_CheckedChanged,
            ' which rewrites an empty or non-numeric box as "0". So clearing the box leaves "0" in
            ' it. If the check box was already unticked, no event fires and the text stays as
            ' typed.
            SerialNochk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(14).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(14), WSnoTextBox.Text)
            ' Ticking comes after the column is shown and sized. If the check box was unticked,
            ' this raises SerialNochk_CheckedChanged, which finds a nonzero box and applies the
            ' same width again.
            SerialNochk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same three steps as SerialNochk_CheckedChanged, for grid column 16, but the starting width
    ''' written into an empty or 0 box is 100 instead of 50.
    ''' </summary>
    Private Sub DefLangChk_CheckedChanged(sender As Object, e As EventArgs) Handles DefLangChk.CheckedChanged

        If Val(WDefLangTextBox.Text) = 0 Then
            If DefLangChk.Checked = True Then
                ' Ticking with "" in the box writes 100. TextChanged then shows column 16 at 100,
                ' and the two later steps set width 100 again.
                WDefLangTextBox.Text = 100
            Else
                WDefLangTextBox.Text = 0
            End If
        End If

        If Not Val(WDefLangTextBox.Text) = 0 Then
            If DefLangChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(16), WDefLangTextBox.Text)
            Else
                WDefLangTextBox.Text = 0
            End If
        End If

        If Val(WDefLangTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(16), WDefLangTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Runs on every keystroke. Typing "120" passes through "1", "12" and "120", so column 16 takes
    ''' the MinimumWidth, then 12 if that is not below the minimum, then 120.
    ''' </summary>
    Private Sub WDefLangTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDefLangTextBox.TextChanged

        If Val(WDefLangTextBox.Text) = 0 Then
            ' Unticking raises DefLangChk_CheckedChanged only when the check box was ticked. That
            ' handler writes "0" into an empty box, which re-enters this method once more with Val
            ' 0.
            DefLangChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(16).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(16), WDefLangTextBox.Text)
            DefLangChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Pairs ItemCodeChk with WItemCodeTextBox for grid column 17, with 100 as the starting width
    ''' when ticked over a 0 box.
    ''' </summary>
    Private Sub ItemCodeChk_CheckedChanged(sender As Object, e As EventArgs) Handles ItemCodeChk.CheckedChanged

        If Val(WItemCodeTextBox.Text) = 0 Then
            If ItemCodeChk.Checked = True Then
                WItemCodeTextBox.Text = 100
            Else
                WItemCodeTextBox.Text = 0
            End If
        End If

        If Not Val(WItemCodeTextBox.Text) = 0 Then
            If ItemCodeChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(17), WItemCodeTextBox.Text)
            Else
                ' Unticking with "90" in the box writes "0". The nested TextChanged hides column
                ' 17 and sets Checked to False, which raises no event since it is already False.
                ' The last step hides the column again.
                WItemCodeTextBox.Text = 0
            End If
        End If

        If Val(WItemCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(17), WItemCodeTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val stops at the first character it cannot read, so "12abc" counts as 12. Column 17 is shown
    ''' at the larger of 12 and its MinimumWidth, and ItemCodeChk is ticked.
    ''' </summary>
    Private Sub WItemCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WItemCodeTextBox.TextChanged

        If Val(WItemCodeTextBox.Text) = 0 Then
            ItemCodeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(17).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(17), WItemCodeTextBox.Text)
            ItemCodeChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 18 with WBarCodeTextBox, starting at 100 when ticked over a 0
    ''' box.
    ''' </summary>
    Private Sub BarcodeChk_CheckedChanged(sender As Object, e As EventArgs) Handles BarcodeChk.CheckedChanged

        If Val(WBarCodeTextBox.Text) = 0 Then
            If BarcodeChk.Checked = True Then
                WBarCodeTextBox.Text = 100
            Else
                WBarCodeTextBox.Text = 0
            End If
        End If

        If Not Val(WBarCodeTextBox.Text) = 0 Then
            If BarcodeChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(18), WBarCodeTextBox.Text)
            Else
                WBarCodeTextBox.Text = 0
            End If
        End If

        If Val(WBarCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(18), WBarCodeTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Typing "150" while BarcodeChk is unticked shows column 18 at 150 and then ticks the box.
    ''' BarcodeChk_CheckedChanged skips its default step and applies 150 twice more.
    ''' </summary>
    Private Sub WBarCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WBarCodeTextBox.TextChanged

        If Val(WBarCodeTextBox.Text) = 0 Then
            BarcodeChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(18).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(18), WBarCodeTextBox.Text)
            BarcodeChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 19 with WModeTextBox, starting at 100 when ticked over a 0 box.
    ''' </summary>
    Private Sub Modechk_CheckedChanged(sender As Object, e As EventArgs) Handles Modechk.CheckedChanged

        If Val(WModeTextBox.Text) = 0 Then
            If Modechk.Checked = True Then
                WModeTextBox.Text = 100
            Else
                WModeTextBox.Text = 0
            End If
        End If

        If Not Val(WModeTextBox.Text) = 0 Then
            If Modechk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(19), WModeTextBox.Text)
            Else
                ' Unticking with "80" in the box writes "0", so the nested TextChanged hides
                ' column 19 before the last step hides it again.
                WModeTextBox.Text = 0
            End If
        End If

        If Val(WModeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(19), WModeTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val skips spaces anywhere in the text, so "1 20" reads as 120 and column 19 is shown at
    ''' width 120.
    ''' </summary>
    Private Sub WModeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WModeTextBox.TextChanged

        If Val(WModeTextBox.Text) = 0 Then
            Modechk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(19).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(19), WModeTextBox.Text)
            Modechk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 20 with WUnitTextBox, starting at 100 when ticked over a 0 box.
    ''' </summary>
    Private Sub UnitChk_CheckedChanged(sender As Object, e As EventArgs) Handles UnitChk.CheckedChanged

        If Val(WUnitTextBox.Text) = 0 Then
            If UnitChk.Checked = True Then
                WUnitTextBox.Text = 100
            Else
                WUnitTextBox.Text = 0
            End If
        End If

        If Not Val(WUnitTextBox.Text) = 0 Then
            If UnitChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(20), WUnitTextBox.Text)
            Else
                WUnitTextBox.Text = 0
            End If
        End If

        If Val(WUnitTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(20), WUnitTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Column 20 is shown and sized before UnitChk is ticked, so the CheckedChanged that ticking
    ''' may raise finds the column already in its final state.
    ''' </summary>
    Private Sub WUnitTextBox_TextChanged(sender As Object, e As EventArgs) Handles WUnitTextBox.TextChanged

        If Val(WUnitTextBox.Text) = 0 Then
            UnitChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(20).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(20), WUnitTextBox.Text)
            UnitChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 21 with WCategoryTextBox, starting at 100 when ticked over a 0
    ''' box.
    ''' </summary>
    Private Sub CategoryChk_CheckedChanged(sender As Object, e As EventArgs) Handles CategoryChk.CheckedChanged

        If Val(WCategoryTextBox.Text) = 0 Then
            If CategoryChk.Checked = True Then
                WCategoryTextBox.Text = 100
            Else
                WCategoryTextBox.Text = 0
            End If
        End If

        If Not Val(WCategoryTextBox.Text) = 0 Then
            If CategoryChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(21), WCategoryTextBox.Text)
            Else
                WCategoryTextBox.Text = 0
            End If
        End If

        If Val(WCategoryTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(21), WCategoryTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val also reads a "&amp;H" prefix as hexadecimal, so "&amp;H40" counts as 64 and shows column
    ''' 21 at width 64.
    ''' </summary>
    Private Sub WCategoryTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCategoryTextBox.TextChanged

        If Val(WCategoryTextBox.Text) = 0 Then
            CategoryChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(21).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(21), WCategoryTextBox.Text)
            CategoryChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 22 with WManufacurerTextBox, starting at 100 when ticked over a
    ''' 0 box.
    ''' </summary>
    Private Sub ManufacurerChk_CheckedChanged(sender As Object, e As EventArgs) Handles ManufacurerChk.CheckedChanged

        If Val(WManufacurerTextBox.Text) = 0 Then
            If ManufacurerChk.Checked = True Then
                WManufacurerTextBox.Text = 100
            Else
                WManufacurerTextBox.Text = 0
            End If
        End If

        If Not Val(WManufacurerTextBox.Text) = 0 Then
            If ManufacurerChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(22), WManufacurerTextBox.Text)
            Else
                WManufacurerTextBox.Text = 0
            End If
        End If

        If Val(WManufacurerTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(22), WManufacurerTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val reads exponent notation, so "1e3" counts as 1000 and column 22 is shown at width 1000.
    ''' </summary>
    Private Sub WManufacurerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WManufacurerTextBox.TextChanged

        If Val(WManufacurerTextBox.Text) = 0 Then
            ManufacurerChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(22).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(22), WManufacurerTextBox.Text)
            ManufacurerChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 23 with WRackTextBox, starting at 100 when ticked over a 0 box.
    ''' </summary>
    Private Sub RackChk_CheckedChanged(sender As Object, e As EventArgs) Handles RackChk.CheckedChanged

        If Val(WRackTextBox.Text) = 0 Then
            If RackChk.Checked = True Then
                WRackTextBox.Text = 100
            Else
                WRackTextBox.Text = 0
            End If
        End If

        If Not Val(WRackTextBox.Text) = 0 Then
            If RackChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(23), WRackTextBox.Text)
            Else
                WRackTextBox.Text = 0
            End If
        End If

        If Val(WRackTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(23), WRackTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Val takes only a period as the decimal separator, whatever the culture. "80,5" reads as 80,
    ''' so column 23 is shown at width 80.
    ''' </summary>
    Private Sub WRackTextBox_TextChanged(sender As Object, e As EventArgs) Handles WRackTextBox.TextChanged

        If Val(WRackTextBox.Text) = 0 Then
            RackChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(23).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(23), WRackTextBox.Text)
            RackChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 24 with WBatchCodeTextBox, starting at 100 when ticked over a 0
    ''' box.
    ''' </summary>
    Private Sub BatchChk_CheckedChanged(sender As Object, e As EventArgs) Handles BatchChk.CheckedChanged

        If Val(WBatchCodeTextBox.Text) = 0 Then
            If BatchChk.Checked = True Then
                WBatchCodeTextBox.Text = 100
            Else
                WBatchCodeTextBox.Text = 0
            End If
        End If

        If Not Val(WBatchCodeTextBox.Text) = 0 Then
            If BatchChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(24), WBatchCodeTextBox.Text)
            Else
                WBatchCodeTextBox.Text = 0
            End If
        End If

        If Val(WBatchCodeTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(24), WBatchCodeTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' A box reading 0 hides column 24 and unticks BatchChk, and any other reading shows and sizes
    ''' it and ticks BatchChk.
    ''' </summary>
    Private Sub WBatchCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles WBatchCodeTextBox.TextChanged

        If Val(WBatchCodeTextBox.Text) = 0 Then
            BatchChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(24).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(24), WBatchCodeTextBox.Text)
            BatchChk.Checked = True
        End If


    End Sub

    ''' <summary>
    ''' Same pattern for grid column 25 with WExpDateTextBox, starting at 100 when ticked over a 0
    ''' box.
    ''' </summary>
    Private Sub ExpiryChk_CheckedChanged(sender As Object, e As EventArgs) Handles ExpiryChk.CheckedChanged

        If Val(WExpDateTextBox.Text) = 0 Then
            If ExpiryChk.Checked = True Then
                WExpDateTextBox.Text = 100
            Else
                WExpDateTextBox.Text = 0
            End If
        End If

        If Not Val(WExpDateTextBox.Text) = 0 Then
            If ExpiryChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(25), WExpDateTextBox.Text)
            Else
                WExpDateTextBox.Text = 0
            End If
        End If

        If Val(WExpDateTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(25), WExpDateTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' A negative entry such as "-100" is not 0, so column 25 is shown and ExpiryChk ticked, while
    ''' SetColumnWidth raises the width to the column's MinimumWidth.
    ''' </summary>
    Private Sub WExpDateTextBox_TextChanged(sender As Object, e As EventArgs) Handles WExpDateTextBox.TextChanged

        If Val(WExpDateTextBox.Text) = 0 Then
            ExpiryChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(25).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(25), WExpDateTextBox.Text)
            ExpiryChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 26 with WTaxClassTextBox, starting at 100 when ticked over a 0
    ''' box.
    ''' </summary>
    Private Sub TaxClassChk_CheckedChanged(sender As Object, e As EventArgs) Handles TaxClassChk.CheckedChanged

        If Val(WTaxClassTextBox.Text) = 0 Then
            If TaxClassChk.Checked = True Then
                WTaxClassTextBox.Text = 100
            Else
                WTaxClassTextBox.Text = 0
            End If
        End If

        If Not Val(WTaxClassTextBox.Text) = 0 Then
            If TaxClassChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(26), WTaxClassTextBox.Text)
            Else
                WTaxClassTextBox.Text = 0
            End If
        End If

        If Val(WTaxClassTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(26), WTaxClassTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Entries above 65536, such as "99999", show column 26 at width 65536 through SetColumnWidth.
    ''' </summary>
    Private Sub WTaxClassTextBox_TextChanged(sender As Object, e As EventArgs) Handles WTaxClassTextBox.TextChanged

        If Val(WTaxClassTextBox.Text) = 0 Then
            TaxClassChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(26).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(26), WTaxClassTextBox.Text)
            TaxClassChk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grid column 28 with WQtyTextBox, starting at 100 when ticked over a 0 box.
    ''' </summary>
    Private Sub QtyChk_CheckedChanged(sender As Object, e As EventArgs) Handles QtyChk.CheckedChanged

        If Val(WQtyTextBox.Text) = 0 Then
            If QtyChk.Checked = True Then
                WQtyTextBox.Text = 100
            Else
                WQtyTextBox.Text = 0
            End If
        End If

        If Not Val(WQtyTextBox.Text) = 0 Then
            If QtyChk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(28), WQtyTextBox.Text)
            Else
                WQtyTextBox.Text = 0
            End If
        End If

        If Val(WQtyTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(28), WQtyTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Clearing the box while QtyChk is ticked unticks it. QtyChk_CheckedChanged then writes "0",
    ''' re-entering here with Val 0, and column 28 stays hidden.
    ''' </summary>
    Private Sub WQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WQtyTextBox.TextChanged

        If Val(WQtyTextBox.Text) = 0 Then
            QtyChk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(28).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(28), WQtyTextBox.Text)
            QtyChk.Checked = True
        End If

    End Sub

End Class
End Namespace
