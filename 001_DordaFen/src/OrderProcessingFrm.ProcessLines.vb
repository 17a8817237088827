' Moves order lines from this form's line grid into the open MainTransaction2 form's line grid
' when ProcessBtn is clicked. The handler first checks that MainTransaction2 is visible and that
' its stock location and party match this form's. It then counts line statuses to pick an overall
' status, copies each eligible line into a new row of MainTransaction2, and recomputes that form's
' totals and reference text. Lines are walked by moving the binding source, so each step reads
' CurrentRow and relies on the grid following the binding position. This form's status and line
' edits are saved through its table adapters before the form closes.
Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click
        ' Processing needs MainTransaction2 to be showing, because its header controls supply the
        ' values for every copied line. If it is hidden, the handler returns without a message.
        If MainTransaction2.Visible = True Then
            If MSStkLocationTextBox.Text <> MainTransaction2.StkLocCombo.Text Then
                MsgBox("Please Select Proper Stock Location")
                Exit Sub
            End If
            ' The party chosen on MainTransaction2 must equal cell 8 of the selected header row.
            ' Lines from one party's order therefore cannot be pulled into another party's
            ' transaction.
            If MainTransaction2.PartyMain.Text <> TransactionSingleTBLDataGridView.CurrentRow.Cells(8).Value Then
                MsgBox("Please Select Proper Party.")
                Exit Sub
            End If
        Else
            Exit Sub
        End If


        ''Trans table
        importcountlbl.Text = 0
        ' Both counters live in labels and are rebuilt from zero on each click, so the counts from
        ' an earlier click never carry over.
        nonimportcountlbl.Text = 0
        Dim rowsc As Integer
        ' Adding one and then looping to rowsc - 1 gives exactly RowCount passes. With zero rows
        ' the loop never runs, and StatusTxt keeps whatever text it already held.
        rowsc = TransactionsTBLDataGridView1.RowCount + 1

        ' The loop reads CurrentRow rather than indexing Rows, so the binding position must start
        ' at the first line and advance once per pass.
        TransactionsTBLBindingSource.MoveFirst()

        For w As Integer = 1 To Val(rowsc) - 1

            Dim tt As String
            tt = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
            If tt = "Imported" Then

                importcountlbl.Text = Val(importcountlbl.Text) + 1

            End If
            If tt = "Non Imported" Then

                nonimportcountlbl.Text = Val(nonimportcountlbl.Text) + 1
            End If

            ' The status is re-evaluated after every row, so the last pass decides it. With 3 rows
            ' where the second is "Non Imported", pass 2 sets "Partially Imported" and pass 3
            ' keeps it. If all 3 are "Imported", pass 3 reaches import = 3 = rows and sets
            ' "Imported". If import > 0, nonimport = 0 and import < rows, none of the three tests
            ' match and StatusTxt is left unchanged.
            If Val(nonimportcountlbl.Text) > 0 Then
                StatusTxt.Text = "Partially Imported"
            End If
            ' No "Imported" rows at all means nothing would be copied, so the status becomes the
            ' stop marker tested after the loop.
            If Val(importcountlbl.Text) = 0 Then
                StatusTxt.Text = "STOPE"
            End If
            Dim rows As String
            rows = TransactionsTBLDataGridView1.RowCount
            If Val(rows) = Val(importcountlbl.Text) Then
                StatusTxt.Text = "Imported"
            End If

            TransactionsTBLBindingSource.MoveNext()  ''''''move to next row

        Next w

        ' On the stop marker the form stays open and nothing is copied or saved.
        If StatusTxt.Text = "STOPE" Then
            MsgBox("Please Select Items.")
        End If
        If StatusTxt.Text <> "STOPE" Then
            Dim rows As Integer
            rows = TransactionsTBLDataGridView1.RowCount + 1

            ' The position is rewound because the counting loop left it on the last row.
            TransactionsTBLBindingSource.MoveFirst()    ''''''move to First row


            For i As Integer = 1 To Val(rows) - 1

                ' A line is copied only if its status cell reads "Imported" and its row is painted
                ' white. Rows with any other back colour are skipped even when marked Imported.
                ' The VB "And" operator evaluates both sides.
                If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" And TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White Then

                    Dim gg As Integer
                    ' AddNew makes the new row current in MainTransaction2's grid. Every
                    ' CurrentRow write that follows therefore targets that new line, not an
                    ' existing one.
                    MainTransaction2.TransactionsTBLBindingSource.AddNew()
                    ' Cells 1 to 13 come from MainTransaction2's own header controls and the main
                    ' form, so each copied line takes the header values of the transaction it
                    ' joins.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                    ' "HH" is the 24-hour hour, so 14:30 is stored as "14:30".
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
                    ' Column 14 is renumbered over the whole target grid after each insert,
                    ' keeping line numbers 1..n in row order. For example, three existing rows
                    ' plus one new row become 1, 2, 3, 4.
                    For gg = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                        MainTransaction2.TransactionsTBLDataGridView.Rows(gg).Cells(14).Value = gg + 1
                    Next gg
                    ' Cells 15 to 64 are copied one-for-one from the source line at the same
                    ' indexes, so both grids must share this column layout.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(15).Value


                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(16).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(18).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(19).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(21).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(22).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(23).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(24).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(25).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(26).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(51).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(52).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(53).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(56).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(57).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(57).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(58).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(60).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(60).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(61).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(61).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(62).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(63).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(64).Value
                    ' Cell 65 gets a bracketed origin tag before the source text. The tag is built
                    ' from source cell 1, the prefix plus cell 3 plus the suffix, and cell 7. With
                    ' prefix "P", suffix "S", cell 1 "X", cell 3 "7" and cell 7 "Y", the result is
                    ' " [X : P7S - Y] " followed by the original cell 65.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = " [" & TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value & SuffixTextBox.Text & " - " & TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value & "] " & TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value
                    ' Cells 72 to 75 keep the source line's cells 1, 3, 6 and 7, so the new line
                    ' records which source transaction it came from.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value
                    ' After copying, the source line's cells 29 and 30 are set to "0". These edits
                    ' belong to this form's dataset and are saved by the update further down.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = "0"
                    TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = "0"
                End If

                ' The position advances on every pass, copied or not, so the walk stays aligned
                ' with the loop counter.
                TransactionsTBLBindingSource.MoveNext()    ''''move to next row
            Next i

            ' Before the totals, ReferMain gets a bracketed tag appended for the selected header
            ' row, built from its cells 1, 2 and 0 with the prefix and suffix. Because the text is
            ' appended, each processed order adds one more bracket.
            Dim ii As Integer
            Dim hh As String

            ''Refer No
            MainTransaction2.ReferMain.Text = MainTransaction2.ReferMain.Text & "[" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & SuffixTextBox.Text & " - " & TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value & "]  "

            Dim t0 As String

            hh = 0
            ' Each total is summed over every row of MainTransaction2's grid, including lines that
            ' were there before this import. Column 45 gives the bill total, 48 the tax, 46 the
            ' discount and 49 the net amount.
            For ii = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                hh = hh + MainTransaction2.TransactionsTBLDataGridView.Rows(ii).Cells(45).Value
            Next ii
            MainTransaction2.TotalBillAmt.Text = hh

            hh = 0
            For ii = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                hh = hh + MainTransaction2.TransactionsTBLDataGridView.Rows(ii).Cells(48).Value
            Next ii
            MainTransaction2.TotalTaxTxt.Text = hh

            hh = 0
            For ii = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                hh = hh + MainTransaction2.TransactionsTBLDataGridView.Rows(ii).Cells(46).Value
            Next ii
            MainTransaction2.PurBillDiscountTextBox.Text = hh

            hh = 0
            For ii = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                hh = hh + MainTransaction2.TransactionsTBLDataGridView.Rows(ii).Cells(49).Value
            Next ii
            MainTransaction2.BillAmountNet.Text = hh

            ' The decimal-places setting becomes a composite format. For example, "N2" gives
            ' "{0:N2}", so 1234.5 becomes "1,234.50". Removing the culture's group separators
            ' afterwards leaves "1234.50".
            t0 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ' CDbl parses the summed text back into a number, so each total box must hold numeric
            ' text at this point.
            MainTransaction2.BillAmountNet.Text = String.Format(t0, CDbl(MainTransaction2.BillAmountNet.Text))
            MainTransaction2.BillAmountNet.Text = MainTransaction2.BillAmountNet.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            ' The discount, tax and bill total go through the same format-then-strip steps as the
            ' net amount, using the same t0 pattern.
            MainTransaction2.PurBillDiscountTextBox.Text = String.Format(t0, CDbl(MainTransaction2.PurBillDiscountTextBox.Text))
            MainTransaction2.PurBillDiscountTextBox.Text = MainTransaction2.PurBillDiscountTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MainTransaction2.TotalTaxTxt.Text = String.Format(t0, CDbl(MainTransaction2.TotalTaxTxt.Text))
            MainTransaction2.TotalTaxTxt.Text = MainTransaction2.TotalTaxTxt.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MainTransaction2.TotalBillAmt.Text = String.Format(t0, CDbl(MainTransaction2.TotalBillAmt.Text))
            MainTransaction2.TotalBillAmt.Text = MainTransaction2.TotalBillAmt.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)


            ' Only "Partially Imported" and "Imported" are written to cell 5 of the selected
            ' header row. Any other leftover status leaves that cell unchanged.
            If StatusTxt.Text = "Partially Imported" Then
                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Partially Imported"
            End If
            If StatusTxt.Text = "Imported" Then
                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
            End If
            ' Validate commits the control being edited, and EndEdit pushes the pending row edit
            ' into the dataset, so the adapter's Update sees the latest values. The line table is
            ' written before the header table. Only this form's dataset is saved here, not
            ' MainTransaction2's.
            Me.Validate()
            TransactionsTBLBindingSource.EndEdit()
            TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            Me.Validate()
            TransactionSingleTBLBindingSource.EndEdit()
            TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)


            ' The form closes only on the path that copied and saved.
            Me.Close()
        End If

    End Sub

End Class
