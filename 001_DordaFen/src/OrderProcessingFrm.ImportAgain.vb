' Copies the rows of TransactionsTBLDataGridView1 whose column 62 reads "Imported" into the
' TransactionsTBLDataGridView of the open MainTransaction2 form, then recomputes that form's
' totals and saves this form's changes. The click goes ahead only for the "Admin" role with
' CheckBox1 ticked, and only while MainTransaction2 is visible with the same stock location and
' party as the selected row of TransactionSingleTBLDataGridView. A first pass over the lines
' counts their statuses to set StatusTxt, and a second pass copies the rows. Both passes walk the
' grid's current row by moving TransactionsTBLBindingSource from first to last. The selected
' header row supplies the party check and the reference text added to MainTransaction2, receives
' the resulting status, and is saved with the lines before the form closes.
Imports System.Drawing.Text
Imports System.Data.OleDb

Partial Public Class OrderProcessingFrm
    Inherits Form

    ''' <summary>
    ''' Runs the whole import in one pass with no rollback. Values are copied into
    ''' MainTransaction2's grid before anything is saved here, so a failure partway through leaves
    ''' that grid partly filled.
    ''' </summary>
    Private Sub ImportAgainBtn_Click(sender As Object, e As EventArgs) Handles ImportAgainBtn.Click


        ' Both conditions must hold. The role comes from a label on MdiMainFrm and must read
        ' exactly "Admin". With either one false, only the message at the end is shown.
        If CheckBox1.Checked = True And MdiMainFrm.UserRollLbl.Text = "Admin" Then

            ' If MainTransaction2 is not visible, the handler ends without any message and changes
            ' nothing.
            If MainTransaction2.Visible = True Then

                ' The stock location of this order must equal the one chosen on MainTransaction2,
                ' or the import stops before any row is touched.
                If MSStkLocationTextBox.Text <> MainTransaction2.StkLocCombo.Text Then

                    MsgBox("Please Select Proper Stock Location")

                    Exit Sub

                End If


                ' Column 8 of the selected header row holds the party that is compared with
                ' MainTransaction2's party. A mismatch stops the import.
                If MainTransaction2.PartyMain.Text <> TransactionSingleTBLDataGridView.CurrentRow.Cells(8).Value Then

                    MsgBox("Please Select Proper Party.")

                    Exit Sub

                End If



                ' The two labels serve as counters. They are read back with Val and rewritten on
                ' each pass, so they must be reset before the count starts.
                importcountlbl.Text = 0

                nonimportcountlbl.Text = 0

                ' k is RowCount + 1 and the loop runs from 1 to k - 1, so there is exactly one
                ' pass per grid row. For example, 4 rows give k = 5 and passes 1 to 4.
                Dim k As Integer = TransactionsTBLDataGridView1.RowCount + 1
                ' The loop reads CurrentRow, not an indexed row. It depends on the binding source
                ' position driving the grid's current row, so the position has to start at the
                ' first row.
                TransactionsTBLBindingSource.MoveFirst()

                Dim ij As Integer = 1


                For ij = 1 To Val(k) - 1

                    ' Column 62 is the per-line status. Only the exact texts "Imported" and "Non
                    ' Imported" are counted, and any other value adds to neither counter.
                    Dim sttus As String = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
                    If sttus = "Imported" Then
                        importcountlbl.Text = Val(importcountlbl.Text) + 1


                    End If

                    If sttus = "Non Imported" Then
                        nonimportcountlbl.Text = Val(nonimportcountlbl.Text) + 1

                    End If

                    ' The three checks run on every pass and later ones override earlier ones.
                    ' "Imported" wins when every row counted so far is Imported and the counts
                    ' equal RowCount. "STOPE" applies while nothing is Imported. "Partially
                    ' Imported" applies once any Non Imported row is seen. If none of the checks
                    ' fires, StatusTxt keeps its previous text. Example: statuses Imported, Non
                    ' Imported, Imported end as "Partially Imported".
                    If Val(nonimportcountlbl.Text) > 0 Then
                        StatusTxt.Text = "Partially Imported"

                    End If

                    If Val(importcountlbl.Text) = 0 Then
                        StatusTxt.Text = "STOPE"

                    End If
                    ' RowCount is held as text and compared through Val. It matches the import
                    ' count only when every row reads "Imported".
                    Dim rrcountt As String = TransactionsTBLDataGridView1.RowCount
                    If Val(rrcountt) = Val(importcountlbl.Text) Then
                        StatusTxt.Text = "Imported"

                    End If

                    ' The advance happens on every pass, whatever the status, so the current row
                    ' stays in step with the loop counter.
                    TransactionsTBLBindingSource.MoveNext()
                Next
                ' "STOPE" means no row reads "Imported". The user is warned, and the check below
                ' then skips the whole import.
                If StatusTxt.Text = "STOPE" Then
                    MsgBox("Please Select Items.")

                End If


                If StatusTxt.Text <> "STOPE" Then

                    '''IMPORTING
                    Dim Kf As Integer = TransactionsTBLDataGridView1.RowCount + 1
                    ' The position is reset to the first row so the copy pass sees the rows in the
                    ' same order as the counting pass.
                    TransactionsTBLBindingSource.MoveFirst()

                    Dim fih As Integer = 1
                    For fih = 1 To Val(Kf) - 1
                        ' Only rows marked "Imported" are copied. Non Imported rows are passed
                        ' over but still advanced past at the bottom of the loop.
                        If TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported" Then
                            ' AddNew adds a row to MainTransaction2's binding source. All the
                            ' writes below go to that grid's CurrentRow, so they rely on the new
                            ' row becoming current.
                            MainTransaction2.TransactionsTBLBindingSource.AddNew()

                            ' Columns 1 to 13 take header values from MainTransaction2's own
                            ' controls and MdiMainFrm, not from the source row. Every imported
                            ' line therefore carries the target voucher's heading.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                            ' HH is the 24-hour hour, so 14:30 is stored as "14:30".
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                            ' The price list, employee and payment mode are also taken from
                            ' MainTransaction2, so the copied lines follow the target voucher's
                            ' settings.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text

                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text


                            ' Column 14 of every row in the target grid is renumbered from 1 after
                            ' each addition. If the grid held 2 rows and one is added, the rows
                            ' read 1, 2, 3.
                            Dim nnk As Integer = 0
                            Dim kki As Integer = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                            For nnk = 0 To kki
                                MainTransaction2.TransactionsTBLDataGridView.Rows(nnk).Cells(14).Value = nnk + 1

                            Next

                            ' Columns 15 to 64 are copied unchanged, position for position. This
                            ' assumes both grids share the same column layout.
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


                            ' Column 65 gets a bracketed source reference put in front of the
                            ' source row's own column 65. With column 1 = Sale, prefix A, column 3
                            ' = 15, an empty suffix, column 7 = V and an old value N, the result
                            ' is " [Sale : A15 - V] N".
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = " [" & TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value & SuffixTextBox.Text & " - " & TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value & "] " & TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value


                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value


                            ' Columns 72 to 75 record the source row's columns 1, 3, 6 and 7 on
                            ' the new line, so each imported line keeps a link back to where it
                            ' came from.
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value

                            ' After a line is copied, columns 29 and 30 of the source row are set
                            ' to "0". That edit is written to the database by the
                            ' TransactionsTBLTableAdapter update below.
                            TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = "0"
                            TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = "0"

                        End If


                        ' The advance runs for copied and skipped rows alike, so the loop visits
                        ' each source row once.
                        TransactionsTBLBindingSource.MoveNext()

                    Next

                    ' The header's columns 1, 2 and 0 are added to MainTransaction2's reference
                    ' text as "[col1 : prefix col2 suffix - col0]" followed by two spaces. A
                    ' second import adds a second bracket after the first.
                    MainTransaction2.ReferMain.Text = MainTransaction2.ReferMain.Text + "[" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & SuffixTextBox.Text & " - " & TransactionSingleTBLDataGridView.CurrentRow.Cells(0).Value & "]  "

                    ' The totals cover every row of MainTransaction2's grid, including rows that
                    ' were there before this import. Column 45 builds up into TotalBillAmt.
                    Dim ggg As String = 0
                    For gg As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                        ggg = ggg + MainTransaction2.TransactionsTBLDataGridView.Rows(gg).Cells(45).Value


                    Next
                    MainTransaction2.TotalBillAmt.Text = ggg


                    ' Column 48 builds up into TotalTaxTxt in the same way.
                    Dim tax As String = 0
                    For gg As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                        tax = tax + MainTransaction2.TransactionsTBLDataGridView.Rows(gg).Cells(48).Value


                    Next
                    MainTransaction2.TotalTaxTxt.Text = tax

                    ' Column 46 builds up and is shown in PurBillDiscountTextBox.
                    Dim ltaxpercentage2 As String = 0
                    For gg As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                        ltaxpercentage2 = ltaxpercentage2 + MainTransaction2.TransactionsTBLDataGridView.Rows(gg).Cells(46).Value


                    Next
                    MainTransaction2.PurBillDiscountTextBox.Text = ltaxpercentage2

                    ' Column 49 builds up into BillAmountNet. The value is then reformatted by the
                    ' lines that follow.
                    Dim ltaxx As String = 0
                    For gg As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                        ltaxx = ltaxx + MainTransaction2.TransactionsTBLDataGridView.Rows(gg).Cells(49).Value

                    Next
                    MainTransaction2.BillAmountNet.Text = ltaxx
                    ' The format pattern is built from the decimal setting text. If that text were
                    ' N3, 1234.5 would become "1,234.500", then "1234.500" once the culture's
                    ' group separators are removed. CDbl throws if a field's text is not numeric.
                    Dim usThreeDecimal As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
                    ' Each of the four totals is parsed with CDbl, formatted with the pattern
                    ' built above and written back, replacing the raw total.
                    MainTransaction2.BillAmountNet.Text = String.Format(usThreeDecimal, CDbl(MainTransaction2.BillAmountNet.Text))
                    MainTransaction2.BillAmountNet.Text = MainTransaction2.BillAmountNet.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                    ' The discount total gets the same format-then-strip treatment, so all four
                    ' fields show the same number of decimals.
                    MainTransaction2.PurBillDiscountTextBox.Text = String.Format(usThreeDecimal, CDbl(MainTransaction2.PurBillDiscountTextBox.Text))
                    MainTransaction2.PurBillDiscountTextBox.Text = MainTransaction2.PurBillDiscountTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                    MainTransaction2.TotalTaxTxt.Text = String.Format(usThreeDecimal, CDbl(MainTransaction2.TotalTaxTxt.Text))
                    MainTransaction2.TotalTaxTxt.Text = MainTransaction2.TotalTaxTxt.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

                    MainTransaction2.TotalBillAmt.Text = String.Format(usThreeDecimal, CDbl(MainTransaction2.TotalBillAmt.Text))
                    MainTransaction2.TotalBillAmt.Text = MainTransaction2.TotalBillAmt.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)


                    ' The header row's column 5 is set only for "Partially Imported" or
                    ' "Imported". Any other text left in StatusTxt leaves that column unchanged.
                    If StatusTxt.Text = "Partially Imported" Then
                        TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Partially Imported"
                    End If
                    If StatusTxt.Text = "Imported" Then
                        TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
                    End If

                    ' Validate commits the focused control's pending edit, and EndEdit commits the
                    ' binding source's current row. Only then does Update write the changed line
                    ' rows, including the zeroed columns 29 and 30, to the database.
                    Me.Validate()
                    Me.TransactionsTBLBindingSource.EndEdit()
                    Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                    ' The header table is saved second so the new status in column 5 is stored.
                    ' The rows added to MainTransaction2 are not saved here and stay in that
                    ' form's binding source.
                    Me.Validate()
                    Me.TransactionSingleTBLBindingSource.EndEdit()
                    Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)



                    ' The form closes only after a successful import. Every check that fails
                    ' earlier leaves it open.
                    Me.Close()
                End If

            End If

        Else
            ' Shown when CheckBox1 is unticked or the role is not "Admin". Both cases give the
            ' same message.
            MsgBox("Import Again Feature Accessible admin only")

        End If


    End Sub
End Class
