' Shows, hides and sizes the totals and detail columns of MainTransaction2's
' TransactionsTBLDataGridView from this form's tick boxes and width text boxes. Most columns have
' a pair of handlers: a width box's TextChanged and a tick box's CheckedChanged. The two set each
' other's state, so changing one raises the other's event. A box whose Val is zero hides its
' column and unticks its box. A non-zero box shows the column, passes the text to SetColumnWidth
' and ticks the box, and ticking a box over an empty or zero width fills in 100.
Namespace Global.DordaFen
Partial Public Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The typed text alone decides column 43: zero hides it and unticks cessperchk, anything else
    ''' shows it, sizes it and ticks cessperchk, so the tick box follows the width box.
    ''' </summary>
    Private Sub WCESSPerTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCESSPerTextBox.TextChanged
        ' Val reads only the leading number, so "120px" gives 120, while "" and "abc" give 0 and
        ' hide the column just as "0" does.
        If Val(WCESSPerTextBox.Text) = 0 Then
            cessperchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(43).Visible = True
            ' SetColumnWidth receives the raw text, not the number Val read, so "120px" passes the
            ' zero test and reaches SetColumnWidth unchanged.
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(43), WCESSPerTextBox.Text)
            cessperchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Runs in three stages on column 44: supply a default width, apply or clear the width, then
    ''' set visibility from whatever the box now holds. Ticking with the box at 0 writes "100",
    ''' which first runs WCESSAmtTextBox_TextChanged (shown, sized, already ticked), then the later
    ''' stages size it again.
    ''' </summary>
    Private Sub CessAmtchk_CheckedChanged(sender As Object, e As EventArgs) Handles CessAmtchk.CheckedChanged
        If Val(WCESSAmtTextBox.Text) = 0 Then
            If CessAmtchk.Checked = True Then
                ' The integer 100 is converted to the text "100". The assignment raises
                ' TextChanged, so the column becomes visible inside this line, before the next
                ' stage runs.
                WCESSAmtTextBox.Text = 100
            Else
                ' Unticking over an empty box writes "0", so a blank box is normalised to "0"
                ' here. The change raises TextChanged once, which hides the column.
                WCESSAmtTextBox.Text = 0
            End If
        End If

        ' A non-zero box while ticked is applied to the column's width and keeps its text. A
        ' hidden column keeps the width it had when it was last shown.
        If Not Val(WCESSAmtTextBox.Text) = 0 Then
            ' Unticking with 150 in the box writes "0" below, so the typed width is not kept in
            ' the box. Ticking again later finds 0 and restores 100, not 150.
            If CessAmtchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(44), WCESSAmtTextBox.Text)
            Else
                WCESSAmtTextBox.Text = 0
            End If
        End If

        ' Visibility is worked out again from the box alone, so the column ends in the state the
        ' box shows, whatever the nested TextChanged call did.
        If Val(WCESSAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(44), WCESSAmtTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Typing "0" unticks CessAmtchk, whose handler writes "0" again. The text does not change, so
    ''' no further TextChanged is raised and the two handlers stop. Clearing the box, or typing
    ''' "abc", is rewritten to "0" by that handler.
    ''' </summary>
    Private Sub WCESSAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCESSAmtTextBox.TextChanged
        If Val(WCESSAmtTextBox.Text) = 0 Then
            ' Setting Checked raises CheckedChanged only when the value actually changes, so an
            ' already unticked box triggers no nested call here.
            CessAmtchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(44).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(44), WCESSAmtTextBox.Text)
            ' Ticking comes after the column is shown and sized. The nested CheckedChanged then
            ' finds a non-zero box and only applies the same width again.
            CessAmtchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same three stages for column 45. The index 45 is written into this handler and into
    ''' WGrandTotalTextBox_TextChanged, so a change to the grid's column order must update both.
    ''' </summary>
    Private Sub totexclchk_CheckedChanged(sender As Object, e As EventArgs) Handles totexclchk.CheckedChanged
        If Val(WGrandTotalTextBox.Text) = 0 Then
            If totexclchk.Checked = True Then
                ' A tick over "" or "0" gives column 45 the default width 100. The nested
                ' TextChanged shows the column before this method reaches its last stage.
                WGrandTotalTextBox.Text = 100
            Else
                WGrandTotalTextBox.Text = 0
            End If
        End If

        If Not Val(WGrandTotalTextBox.Text) = 0 Then
            If totexclchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(45), WGrandTotalTextBox.Text)
            Else
                ' A non-zero width with the box unticked is cleared to "0", so an unticked box
                ' never leaves a width behind.
                WGrandTotalTextBox.Text = 0
            End If
        End If

        If Val(WGrandTotalTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(45), WGrandTotalTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Val ignores blanks, so " 90" counts as 90: column 45 is shown, sized with the text " 90",
    ''' and totexclchk is ticked.
    ''' </summary>
    Private Sub WGrandTotalTextBox_TextChanged(sender As Object, e As EventArgs) Handles WGrandTotalTextBox.TextChanged
        If Val(WGrandTotalTextBox.Text) = 0 Then
            totexclchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(45).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(45), WGrandTotalTextBox.Text)
            totexclchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 46 follows the same rules. Untick with "75": stage two writes "0", the nested
    ''' TextChanged hides the column, and stage three hides it again.
    ''' </summary>
    Private Sub totaldischk_CheckedChanged(sender As Object, e As EventArgs) Handles totaldischk.CheckedChanged
        If Val(WDiscTotalTextBox.Text) = 0 Then
            If totaldischk.Checked = True Then
                WDiscTotalTextBox.Text = 100
            Else
                ' Leaves column 46 hidden. The assignment raises TextChanged only if the box held
                ' something other than "0", such as "" or "x".
                WDiscTotalTextBox.Text = 0
            End If
        End If

        If Not Val(WDiscTotalTextBox.Text) = 0 Then
            If totaldischk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(46), WDiscTotalTextBox.Text)
            Else
                WDiscTotalTextBox.Text = 0
            End If
        End If

        If Val(WDiscTotalTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(46), WDiscTotalTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Typing "-20" gives Val -20, which is non-zero, so column 46 is shown and SetColumnWidth
    ''' receives "-20". Only exact zero hides it.
    ''' </summary>
    Private Sub WDiscTotalTextBox_TextChanged(sender As Object, e As EventArgs) Handles WDiscTotalTextBox.TextChanged
        If Val(WDiscTotalTextBox.Text) = 0 Then
            totaldischk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(46).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(46), WDiscTotalTextBox.Text)
            totaldischk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 47 uses the same handler shape. Ticking with "abc" in the box: Val is 0, so the text
    ''' becomes "100" and the column is shown at that width.
    ''' </summary>
    Private Sub totaltaxablechk_CheckedChanged(sender As Object, e As EventArgs) Handles totaltaxablechk.CheckedChanged
        If Val(WTaxableTotalTextBox.Text) = 0 Then
            If totaltaxablechk.Checked = True Then
                WTaxableTotalTextBox.Text = 100
            Else
                WTaxableTotalTextBox.Text = 0
            End If
        End If

        If Not Val(WTaxableTotalTextBox.Text) = 0 Then
            If totaltaxablechk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(47), WTaxableTotalTextBox.Text)
            Else
                ' After this write, the last stage sees 0 and hides column 47.
                WTaxableTotalTextBox.Text = 0
            End If
        End If

        If Val(WTaxableTotalTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(47), WTaxableTotalTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' A decimal such as "80.5" is non-zero to Val, so column 47 is shown and the text "80.5" goes
    ''' to SetColumnWidth as typed.
    ''' </summary>
    Private Sub WTaxableTotalTextBox_TextChanged(sender As Object, e As EventArgs) Handles WTaxableTotalTextBox.TextChanged
        If Val(WTaxableTotalTextBox.Text) = 0 Then
            totaltaxablechk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(47).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(47), WTaxableTotalTextBox.Text)
            totaltaxablechk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 48 is driven by taxchk and WTaxTotalTextBox. Width and visibility are applied on
    ''' every tick change, even when the box already held that width.
    ''' </summary>
    Private Sub taxchk_CheckedChanged(sender As Object, e As EventArgs) Handles taxchk.CheckedChanged
        If Val(WTaxTotalTextBox.Text) = 0 Then
            If taxchk.Checked = True Then
                WTaxTotalTextBox.Text = 100
            Else
                WTaxTotalTextBox.Text = 0
            End If
        End If

        If Not Val(WTaxTotalTextBox.Text) = 0 Then
            If taxchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(48), WTaxTotalTextBox.Text)
            Else
                ' An unticked box cannot keep a width: the written "0" hides column 48 through the
                ' nested TextChanged call.
                WTaxTotalTextBox.Text = 0
            End If
        End If

        If Val(WTaxTotalTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(48), WTaxTotalTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Typing digits one at a time raises this handler for each keystroke, so "1", "12", "120" each
    ''' resize column 48 in turn.
    ''' </summary>
    Private Sub WTaxTotalTextBox_TextChanged(sender As Object, e As EventArgs) Handles WTaxTotalTextBox.TextChanged
        If Val(WTaxTotalTextBox.Text) = 0 Then
            taxchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(48).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(48), WTaxTotalTextBox.Text)
            taxchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 49 follows the same three stages. Ticking over "0" yields width 100, and both the
    ''' nested call and the last stage show the column.
    ''' </summary>
    Private Sub totalinclchk_CheckedChanged(sender As Object, e As EventArgs) Handles totalinclchk.CheckedChanged
        If Val(WNetAmtTextBox.Text) = 0 Then
            If totalinclchk.Checked = True Then
                WNetAmtTextBox.Text = 100
            Else
                WNetAmtTextBox.Text = 0
            End If
        End If

        If Not Val(WNetAmtTextBox.Text) = 0 Then
            If totalinclchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(49), WNetAmtTextBox.Text)
            Else
                ' Unticking discards a typed width for column 49; ticking later falls back to 100.
                WNetAmtTextBox.Text = 0
            End If
        End If

        If Val(WNetAmtTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(49), WNetAmtTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' "0" hides column 49 and unticks totalinclchk. That handler's write of "0" leaves the text
    ''' unchanged, so it ends the exchange.
    ''' </summary>
    Private Sub WNetAmtTextBox_TextChanged(sender As Object, e As EventArgs) Handles WNetAmtTextBox.TextChanged
        If Val(WNetAmtTextBox.Text) = 0 Then
            totalinclchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(49).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(49), WNetAmtTextBox.Text)
            totalinclchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The detail columns start here at 64; the indices jump from 49 to 64. Ticking itemdeschk with
    ''' an empty box fills in "100".
    ''' </summary>
    Private Sub itemdeschk_CheckedChanged(sender As Object, e As EventArgs) Handles itemdeschk.CheckedChanged
        If Val(WItemDescriptionTextBox.Text) = 0 Then
            If itemdeschk.Checked = True Then
                WItemDescriptionTextBox.Text = 100
            Else
                WItemDescriptionTextBox.Text = 0
            End If
        End If

        If Not Val(WItemDescriptionTextBox.Text) = 0 Then
            If itemdeschk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(64), WItemDescriptionTextBox.Text)
            Else
                ' Column 64 is hidden by the last stage once the box reads "0".
                WItemDescriptionTextBox.Text = 0
            End If
        End If

        If Val(WItemDescriptionTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(64), WItemDescriptionTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Any text whose leading part is a non-zero number shows column 64; SetColumnWidth gets the
    ''' full text, not the number Val read.
    ''' </summary>
    Private Sub WItemDescriptionTextBox_TextChanged(sender As Object, e As EventArgs) Handles WItemDescriptionTextBox.TextChanged
        If Val(WItemDescriptionTextBox.Text) = 0 Then
            itemdeschk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(64).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(64), WItemDescriptionTextBox.Text)
            itemdeschk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 65 is driven by importingrefchk and WImportingReferenceTextBox, with the default 100
    ''' used only when the box reads as zero.
    ''' </summary>
    Private Sub importingrefchk_CheckedChanged(sender As Object, e As EventArgs) Handles importingrefchk.CheckedChanged
        If Val(WImportingReferenceTextBox.Text) = 0 Then
            If importingrefchk.Checked = True Then
                WImportingReferenceTextBox.Text = 100
            Else
                WImportingReferenceTextBox.Text = 0
            End If
        End If

        If Not Val(WImportingReferenceTextBox.Text) = 0 Then
            If importingrefchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(65), WImportingReferenceTextBox.Text)
            Else
                ' This write raises TextChanged, which unticks nothing further because
                ' importingrefchk is already clear, then hides column 65.
                WImportingReferenceTextBox.Text = 0
            End If
        End If

        If Val(WImportingReferenceTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(65), WImportingReferenceTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clearing the box hides column 65 and unticks importingrefchk, and the nested handler then
    ''' writes "0" into the empty box.
    ''' </summary>
    Private Sub WImportingReferenceTextBox_TextChanged(sender As Object, e As EventArgs) Handles WImportingReferenceTextBox.TextChanged
        If Val(WImportingReferenceTextBox.Text) = 0 Then
            importingrefchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(65).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(65), WImportingReferenceTextBox.Text)
            importingrefchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 66 is set the same way; the tick box supplies a width only when the box is zero,
    ''' otherwise it keeps the typed value.
    ''' </summary>
    Private Sub partyitemrefchk_CheckedChanged(sender As Object, e As EventArgs) Handles partyitemrefchk.CheckedChanged
        If Val(WPartyItemReferenceTextBox.Text) = 0 Then
            If partyitemrefchk.Checked = True Then
                WPartyItemReferenceTextBox.Text = 100
            Else
                WPartyItemReferenceTextBox.Text = 0
            End If
        End If

        If Not Val(WPartyItemReferenceTextBox.Text) = 0 Then
            If partyitemrefchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(66), WPartyItemReferenceTextBox.Text)
            Else
                ' Clearing to "0" keeps the box and column 66 in agreement: unticked always ends
                ' hidden.
                WPartyItemReferenceTextBox.Text = 0
            End If
        End If

        If Val(WPartyItemReferenceTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(66), WPartyItemReferenceTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Column 66's visibility is derived from the text on every change, with partyitemrefchk set
    ''' last so its nested handler sees the new text.
    ''' </summary>
    Private Sub WPartyItemReferenceTextBox_TextChanged(sender As Object, e As EventArgs) Handles WPartyItemReferenceTextBox.TextChanged
        If Val(WPartyItemReferenceTextBox.Text) = 0 Then
            partyitemrefchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(66).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(66), WPartyItemReferenceTextBox.Text)
            partyitemrefchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 67 is handled by waranntychk. Ticking with "60" keeps 60, because the default applies
    ''' only to a zero box, and sizes the column with "60".
    ''' </summary>
    Private Sub waranntychk_CheckedChanged(sender As Object, e As EventArgs) Handles waranntychk.CheckedChanged
        If Val(WWarrantyTextBox.Text) = 0 Then
            If waranntychk.Checked = True Then
                WWarrantyTextBox.Text = 100
            Else
                WWarrantyTextBox.Text = 0
            End If
        End If

        If Not Val(WWarrantyTextBox.Text) = 0 Then
            If waranntychk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(67), WWarrantyTextBox.Text)
            Else
                ' "0" here hides column 67 via the nested TextChanged call before the last stage
                ' repeats it.
                WWarrantyTextBox.Text = 0
            End If
        End If

        If Val(WWarrantyTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(67), WWarrantyTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' A width typed into an unticked box shows column 67 and ticks waranntychk; the nested
    ''' CheckedChanged applies the width again.
    ''' </summary>
    Private Sub WWarrantyTextBox_TextChanged(sender As Object, e As EventArgs) Handles WWarrantyTextBox.TextChanged
        If Val(WWarrantyTextBox.Text) = 0 Then
            waranntychk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(67).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(67), WWarrantyTextBox.Text)
            waranntychk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 68 is driven by contryoforiginchk with the same three stages and the same default of
    ''' 100.
    ''' </summary>
    Private Sub contryoforiginchk_CheckedChanged(sender As Object, e As EventArgs) Handles contryoforiginchk.CheckedChanged
        If Val(WCountryOfOriginTextBox.Text) = 0 Then
            If contryoforiginchk.Checked = True Then
                WCountryOfOriginTextBox.Text = 100
            Else
                WCountryOfOriginTextBox.Text = 0
            End If
        End If

        If Not Val(WCountryOfOriginTextBox.Text) = 0 Then
            If contryoforiginchk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(68), WCountryOfOriginTextBox.Text)
            Else
                ' After unticking, the box reads "0" and column 68 stays hidden until a non-zero
                ' width or a tick arrives.
                WCountryOfOriginTextBox.Text = 0
            End If
        End If

        If Val(WCountryOfOriginTextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(68), WCountryOfOriginTextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Both branches touch column 68 before setting contryoforiginchk, so the grid is already
    ''' updated when the nested handler runs.
    ''' </summary>
    Private Sub WCountryOfOriginTextBox_TextChanged(sender As Object, e As EventArgs) Handles WCountryOfOriginTextBox.TextChanged
        If Val(WCountryOfOriginTextBox.Text) = 0 Then
            contryoforiginchk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(68).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(68), WCountryOfOriginTextBox.Text)
            contryoforiginchk.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Column 69, the last handled here, is driven by custom1chk with the same rules; its index
    ''' appears in this handler and in WCustomize1TextBox_TextChanged.
    ''' </summary>
    Private Sub custom1chk_CheckedChanged(sender As Object, e As EventArgs) Handles custom1chk.CheckedChanged
        If Val(WCustomize1TextBox.Text) = 0 Then
            If custom1chk.Checked = True Then
                WCustomize1TextBox.Text = 100
            Else
                WCustomize1TextBox.Text = 0
            End If
        End If

        If Not Val(WCustomize1TextBox.Text) = 0 Then
            If custom1chk.Checked = True Then
                SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(69), WCustomize1TextBox.Text)
            Else
                ' An unticked custom1chk leaves "0" in the box, which hides column 69.
                WCustomize1TextBox.Text = 0
            End If
        End If

        If Val(WCustomize1TextBox.Text) = 0 Then
            MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(69), WCustomize1TextBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' Zero or non-numeric text hides column 69 and unticks custom1chk; anything else shows, sizes
    ''' and ticks.
    ''' </summary>
    Private Sub WCustomize1TextBox_TextChanged(sender As Object, e As EventArgs) Handles WCustomize1TextBox.TextChanged
        If Val(WCustomize1TextBox.Text) = 0 Then
            custom1chk.Checked = False
            MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = False
        Else
            MainTransaction2.TransactionsTBLDataGridView.Columns(69).Visible = True
            SetColumnWidth(MainTransaction2.TransactionsTBLDataGridView.Columns(69), WCustomize1TextBox.Text)
            custom1chk.Checked = True
        End If
    End Sub

End Class
End Namespace
