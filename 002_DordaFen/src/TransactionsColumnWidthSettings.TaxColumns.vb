' Keeps columns 31 through 43 of the transactions grid on MainTransaction2 in step with pairs of
' checkboxes and width text boxes on this form. A checkbox handler reacts when its box reads zero:
' a tick writes "100" into the box and an untick writes "0". An untick also clears a nonzero box,
' and the handler then shows or hides its column from what the box holds. A box handler hides its
' column and unticks the checkbox when Val reads zero; otherwise it shows the column, passes the
' text to SetColumnWidth and ticks the checkbox. Each handler writes the other control, so one
' user action runs both handlers nested and can call SetColumnWidth several times.
Namespace Global.DordaFen
    Partial Public Class TransactionsColumnWidthSettings
        Inherits Form

        ''' <summary>
        ''' Drives column 31 in three steps: give a zero box a default, make the box agree with the
        ''' tick, then show or hide the column from the box. Ticking with an empty box writes "100",
        ''' which first runs WRateTextBox_TextChanged to show the column and set its width. The
        ''' second and third steps then each call SetColumnWidth with "100" again, so one tick
        ''' applies the width three times.
        ''' </summary>
        Private Sub RateChk_CheckedChanged(sender As Object, e As EventArgs) Handles RateChk.CheckedChanged
            ' Val reads only the leading number and skips blanks, so "" and "abc" give 0 while
            ' "80px" gives 80; text that does not start with a number counts as no width.
            If Val(WRateTextBox.Text) = 0 Then
                ' Assigning the integer stores the text "100" or "0". When that changes Text,
                ' WRateTextBox_TextChanged runs at once, before the next step here.
                If RateChk.Checked = True Then WRateTextBox.Text = 100 Else WRateTextBox.Text = 0
            End If
            If Val(WRateTextBox.Text) <> 0 Then
                ' Unticking with a nonzero box discards the typed width by writing "0", and the
                ' TextChanged run this causes hides column 31; box "120" plus an untick ends as
                ' "0".
                If RateChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(31), WRateTextBox.Text) Else WRateTextBox.Text = 0
            End If
            ' Visibility is read from the box text, not from RateChk; the two steps above leave
            ' "0" after any untick and a nonzero text after a tick.
            If Val(WRateTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(31), WRateTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Runs on each keystroke and on every write from RateChk_CheckedChanged. Clearing the box
        ''' to "" unticks a ticked RateChk, whose handler writes "0" back, so the user sees "0"
        ''' rather than an empty box. That nested run comes back here with Val 0 and only hides
        ''' column 31 again.
        ''' </summary>
        Private Sub WRateTextBox_TextChanged(sender As Object, e As EventArgs) Handles WRateTextBox.TextChanged
            If Val(WRateTextBox.Text) = 0 Then
                ' Setting Checked raises CheckedChanged only when the value actually flips, so an
                ' already unticked checkbox causes no re-entry.
                RateChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = False
            Else
                ' The width is set before RateChk is ticked. If RateChk was unchecked, the tick
                ' enters RateChk_CheckedChanged, which refills the box from the width just set.
                MainTransaction2.TransactionsTBLDataGridView.Columns(31).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(31), WRateTextBox.Text)
                RateChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' Same three steps for column 32. A typed width is not kept across an untick: box "45",
        ''' then an untick writes "0" and hides the column. A later tick finds 0 and writes the
        ''' default "100", not 45.
        ''' </summary>
        Private Sub DiscountPerChk_CheckedChanged(sender As Object, e As EventArgs) Handles DiscountPerChk.CheckedChanged
            If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
                If DiscountPerChk.Checked = True Then WDiscPerPerQtyTextBox.Text = 100 Else WDiscPerPerQtyTextBox.Text = 0
            End If
            If Val(WDiscPerPerQtyTextBox.Text) <> 0 Then
                If DiscountPerChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(32), WDiscPerPerQtyTextBox.Text) Else WDiscPerPerQtyTextBox.Text = 0
            End If
            If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(32), WDiscPerPerQtyTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Typing "75" one key at a time calls SetColumnWidth with "7" and then "75". The first key
        ''' ticks DiscountPerChk, whose handler applies "7" twice more; at the second key it is
        ''' already ticked, so only this handler runs.
        ''' </summary>
        Private Sub WDiscPerPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDiscPerPerQtyTextBox.TextChanged
            If Val(WDiscPerPerQtyTextBox.Text) = 0 Then
                DiscountPerChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(32).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(32), WDiscPerPerQtyTextBox.Text)
                ' The tick comes after the width is set, so the re-entered
                ' DiscountPerChk_CheckedChanged sees the same nonzero box and does not substitute
                ' the "100" default.
                DiscountPerChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' If the box already reads "0" when the tick is cleared, writing 0 leaves Text unchanged
        ''' and no TextChanged runs, so the last step here is what hides column 33.
        ''' </summary>
        Private Sub DiscountAmtChk_CheckedChanged(sender As Object, e As EventArgs) Handles DiscountAmtChk.CheckedChanged
            If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
                If DiscountAmtChk.Checked = True Then WDiscAmtPerQtyTextBox.Text = 100 Else WDiscAmtPerQtyTextBox.Text = 0
            End If
            If Val(WDiscAmtPerQtyTextBox.Text) <> 0 Then
                If DiscountAmtChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(33), WDiscAmtPerQtyTextBox.Text) Else WDiscAmtPerQtyTextBox.Text = 0
            End If
            If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(33), WDiscAmtPerQtyTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Any text with a nonzero leading number shows column 33 and ticks DiscountAmtChk; because
        ''' Val skips blanks, "1 20" counts as 120.
        ''' </summary>
        Private Sub WDiscAmtPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDiscAmtPerQtyTextBox.TextChanged
            If Val(WDiscAmtPerQtyTextBox.Text) = 0 Then
                DiscountAmtChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(33).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(33), WDiscAmtPerQtyTextBox.Text)
                DiscountAmtChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' Columns are taken by position in the grid's Columns collection, so inserting or removing
        ''' grid columns before position 34 moves this pair onto another column.
        ''' </summary>
        Private Sub TaxableChk_CheckedChanged(sender As Object, e As EventArgs) Handles TaxableChk.CheckedChanged
            If Val(WTaxablePerQtyTextBox.Text) = 0 Then
                If TaxableChk.Checked = True Then WTaxablePerQtyTextBox.Text = 100 Else WTaxablePerQtyTextBox.Text = 0
            End If
            If Val(WTaxablePerQtyTextBox.Text) <> 0 Then
                If TaxableChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(34), WTaxablePerQtyTextBox.Text) Else WTaxablePerQtyTextBox.Text = 0
            End If
            If Val(WTaxablePerQtyTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(34), WTaxablePerQtyTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' The raw text, not the number Val found, goes to SetColumnWidth: "90abc" passes the zero
        ''' test as 90, shows column 34 and is handed over unchanged.
        ''' </summary>
        Private Sub WTaxablePerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WTaxablePerQtyTextBox.TextChanged
            If Val(WTaxablePerQtyTextBox.Text) = 0 Then
                TaxableChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(34).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(34), WTaxablePerQtyTextBox.Text)
                TaxableChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' For column 35, a tick with a nonzero box such as "60" skips the default and calls
        ''' SetColumnWidth with "60" in both the second and third steps.
        ''' </summary>
        Private Sub TaxAmtChk_CheckedChanged(sender As Object, e As EventArgs) Handles TaxAmtChk.CheckedChanged
            If Val(WTaxPerQtyTextBox.Text) = 0 Then
                If TaxAmtChk.Checked = True Then WTaxPerQtyTextBox.Text = 100 Else WTaxPerQtyTextBox.Text = 0
            End If
            If Val(WTaxPerQtyTextBox.Text) <> 0 Then
                If TaxAmtChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(35), WTaxPerQtyTextBox.Text) Else WTaxPerQtyTextBox.Text = 0
            End If
            If Val(WTaxPerQtyTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(35), WTaxPerQtyTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' The hide is done here as well because the untick re-enters TaxAmtChk_CheckedChanged only
        ''' when the checkbox was ticked; an already unticked box gets no other hide.
        ''' </summary>
        Private Sub WTaxPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WTaxPerQtyTextBox.TextChanged
            If Val(WTaxPerQtyTextBox.Text) = 0 Then
                TaxAmtChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(35).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(35), WTaxPerQtyTextBox.Text)
                TaxAmtChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' The checkbox and box names differ here; what ties NetRateChk to WWithTaxPerQtyTextBox is
        ''' only that both handlers use index 36.
        ''' </summary>
        Private Sub NetRateChk_CheckedChanged(sender As Object, e As EventArgs) Handles NetRateChk.CheckedChanged
            If Val(WWithTaxPerQtyTextBox.Text) = 0 Then
                If NetRateChk.Checked = True Then WWithTaxPerQtyTextBox.Text = 100 Else WWithTaxPerQtyTextBox.Text = 0
            End If
            If Val(WWithTaxPerQtyTextBox.Text) <> 0 Then
                If NetRateChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(36), WWithTaxPerQtyTextBox.Text) Else WWithTaxPerQtyTextBox.Text = 0
            End If
            If Val(WWithTaxPerQtyTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(36), WWithTaxPerQtyTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Negative text passes the nonzero test: "-20" shows column 36, ticks NetRateChk and goes
        ''' to SetColumnWidth as it stands.
        ''' </summary>
        Private Sub WWithTaxPerQtyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WWithTaxPerQtyTextBox.TextChanged
            If Val(WWithTaxPerQtyTextBox.Text) = 0 Then
                NetRateChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(36).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(36), WWithTaxPerQtyTextBox.Text)
                NetRateChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' Decimal text counts as a width: "0.5" reads as 0.5, which is nonzero, so a tick keeps it
        ''' and both later steps pass "0.5" to SetColumnWidth for column 37.
        ''' </summary>
        Private Sub SGSTPerchk_CheckedChanged(sender As Object, e As EventArgs) Handles SGSTPerchk.CheckedChanged
            If Val(WSGSTPerTextBox.Text) = 0 Then
                If SGSTPerchk.Checked = True Then WSGSTPerTextBox.Text = 100 Else WSGSTPerTextBox.Text = 0
            End If
            If Val(WSGSTPerTextBox.Text) <> 0 Then
                If SGSTPerchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(37), WSGSTPerTextBox.Text) Else WSGSTPerTextBox.Text = 0
            End If
            If Val(WSGSTPerTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(37), WSGSTPerTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Runs nested inside SGSTPerchk_CheckedChanged whenever that handler writes "100" or "0",
        ''' so on a tick of an empty box, column 37 is shown and sized before the checkbox handler's
        ''' later steps.
        ''' </summary>
        Private Sub WSGSTPerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSGSTPerTextBox.TextChanged
            If Val(WSGSTPerTextBox.Text) = 0 Then
                SGSTPerchk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(37).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(37), WSGSTPerTextBox.Text)
                SGSTPerchk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' For column 38, an untick ends with the box at "0" and the column hidden, whatever width
        ''' was typed before.
        ''' </summary>
        Private Sub SGSTAmtchk_CheckedChanged(sender As Object, e As EventArgs) Handles SGSTAmtchk.CheckedChanged
            If Val(WSGSTAmtTextBox.Text) = 0 Then
                If SGSTAmtchk.Checked = True Then WSGSTAmtTextBox.Text = 100 Else WSGSTAmtTextBox.Text = 0
            End If
            If Val(WSGSTAmtTextBox.Text) <> 0 Then
                If SGSTAmtchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(38), WSGSTAmtTextBox.Text) Else WSGSTAmtTextBox.Text = 0
            End If
            If Val(WSGSTAmtTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(38), WSGSTAmtTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' If the untick here flips SGSTAmtchk, the checkbox handler writes "0" and hides column 38
        ''' before control returns to the hide below. That write changes nothing when the box
        ''' already reads "0".
        ''' </summary>
        Private Sub WSGSTAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WSGSTAmtTextBox.TextChanged
            If Val(WSGSTAmtTextBox.Text) = 0 Then
                SGSTAmtchk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(38).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(38), WSGSTAmtTextBox.Text)
                SGSTAmtchk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' For column 39, only the first step can create a width: a box reading 0 gets "100" on a
        ''' tick and "0" on an untick, while a nonzero box is left for the second step.
        ''' </summary>
        Private Sub CGSTPerchk_CheckedChanged(sender As Object, e As EventArgs) Handles CGSTPerchk.CheckedChanged
            If Val(WCGSTPerTextBox.Text) = 0 Then
                If CGSTPerchk.Checked = True Then WCGSTPerTextBox.Text = 100 Else WCGSTPerTextBox.Text = 0
            End If
            If Val(WCGSTPerTextBox.Text) <> 0 Then
                If CGSTPerchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(39), WCGSTPerTextBox.Text) Else WCGSTPerTextBox.Text = 0
            End If
            If Val(WCGSTPerTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(39), WCGSTPerTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Column 39 is resized on every keystroke that leaves a nonzero leading number, so the
        ''' grid changes while the user is still typing.
        ''' </summary>
        Private Sub WCGSTPerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCGSTPerTextBox.TextChanged
            If Val(WCGSTPerTextBox.Text) = 0 Then
                CGSTPerchk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(39).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(39), WCGSTPerTextBox.Text)
                CGSTPerchk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' For column 40, SetColumnWidth is called only with a nonzero box and a tick; the unticked
        ''' path just clears the box and hides the column.
        ''' </summary>
        Private Sub CGSTAmtChk_CheckedChanged(sender As Object, e As EventArgs) Handles CGSTAmtChk.CheckedChanged
            If Val(WCGSTAmtTextBox.Text) = 0 Then
                If CGSTAmtChk.Checked = True Then WCGSTAmtTextBox.Text = 100 Else WCGSTAmtTextBox.Text = 0
            End If
            If Val(WCGSTAmtTextBox.Text) <> 0 Then
                If CGSTAmtChk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(40), WCGSTAmtTextBox.Text) Else WCGSTAmtTextBox.Text = 0
            End If
            If Val(WCGSTAmtTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(40), WCGSTAmtTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Both "" and "0" read as zero, untick CGSTAmtChk and hide column 40; when the untick
        ''' flips the checkbox, its handler turns an empty box into "0".
        ''' </summary>
        Private Sub WCGSTAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCGSTAmtTextBox.TextChanged
            If Val(WCGSTAmtTextBox.Text) = 0 Then
                CGSTAmtChk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(40).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(40), WCGSTAmtTextBox.Text)
                CGSTAmtChk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' A box reading "abc" is treated as empty: Val gives 0, so a tick replaces "abc" with
        ''' "100", and "100" goes to SetColumnWidth for column 41.
        ''' </summary>
        Private Sub IGSTperchk_CheckedChanged(sender As Object, e As EventArgs) Handles IGSTperchk.CheckedChanged
            If Val(WIGSTPerTextBox.Text) = 0 Then
                If IGSTperchk.Checked = True Then WIGSTPerTextBox.Text = 100 Else WIGSTPerTextBox.Text = 0
            End If
            If Val(WIGSTPerTextBox.Text) <> 0 Then
                If IGSTperchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(41), WIGSTPerTextBox.Text) Else WIGSTPerTextBox.Text = 0
            End If
            If Val(WIGSTPerTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(41), WIGSTPerTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Any nonzero text ticks IGSTperchk, so the checkbox can be ticked from the box alone
        ''' without a click.
        ''' </summary>
        Private Sub WIGSTPerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WIGSTPerTextBox.TextChanged
            If Val(WIGSTPerTextBox.Text) = 0 Then
                IGSTperchk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(41).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(41), WIGSTPerTextBox.Text)
                IGSTperchk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' Column 42 follows the same default, sync and show-or-hide steps; an untick of a box
        ''' holding "150" leaves "0" in it and column 42 hidden.
        ''' </summary>
        Private Sub igistamtchk_CheckedChanged(sender As Object, e As EventArgs) Handles igistamtchk.CheckedChanged
            If Val(WIGSTAmtTextBox.Text) = 0 Then
                If igistamtchk.Checked = True Then WIGSTAmtTextBox.Text = 100 Else WIGSTAmtTextBox.Text = 0
            End If
            If Val(WIGSTAmtTextBox.Text) <> 0 Then
                If igistamtchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(42), WIGSTAmtTextBox.Text) Else WIGSTAmtTextBox.Text = 0
            End If
            If Val(WIGSTAmtTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(42), WIGSTAmtTextBox.Text)
            End If
        End Sub

        ''' <summary>
        ''' Column 42 is hidden on a zero read even when igistamtchk is already unticked, since then
        ''' no checkbox event follows to hide it.
        ''' </summary>
        Private Sub WIGSTAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WIGSTAmtTextBox.TextChanged
            If Val(WIGSTAmtTextBox.Text) = 0 Then
                igistamtchk.Checked = False
                MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(42).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(42), WIGSTAmtTextBox.Text)
                igistamtchk.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' For column 43, box "30" plus a tick gives SetColumnWidth with "30" in the second and
        ''' third steps; the "100" default is used only when the box reads 0.
        ''' </summary>
        Private Sub cessperchk_CheckedChanged(sender As Object, e As EventArgs) Handles cessperchk.CheckedChanged
            If Val(WCESSPerTextBox.Text) = 0 Then
                If cessperchk.Checked = True Then WCESSPerTextBox.Text = 100 Else WCESSPerTextBox.Text = 0
            End If
            If Val(WCESSPerTextBox.Text) <> 0 Then
                If cessperchk.Checked = True Then SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(43), WCESSPerTextBox.Text) Else WCESSPerTextBox.Text = 0
            End If
            If Val(WCESSPerTextBox.Text) = 0 Then
                MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = False
            Else
                MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = True
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(43), WCESSPerTextBox.Text)
            End If
        End Sub

    End Class
End Namespace
