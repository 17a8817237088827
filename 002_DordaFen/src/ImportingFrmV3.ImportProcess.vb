' Imports a chosen source transaction into the main transaction form (MainTransaction2) when the
' Process button is pressed. After checks on the voucher type, the stock location and unit
' conversion, a first pass over the source lines grid recomputes cost, discount, tax and total
' columns in place on every row. A second pass adds a new line on the main form for each source
' row with a positive column 134, copies the row into it and updates the source row's balance and
' status columns. The header's reference, remarks and narration fields are then copied, an overall
' status is set, and both source tables are written back through their table adapters. Both passes
' work on CurrentRow, so they depend on the grid's current row following the binding source
' position that MoveFirst and MoveNext set.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Imports System.Net.Mail
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Net.Http
Imports System.Web.UI
Imports System.Security.Cryptography
Imports System.Threading.CancellationTokenSource
Imports System.Web.Script.Serialization

Namespace Global.DordaFen
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every step reads CurrentRow of TransactionSingleTBLDataGridView and of the main form's
    ''' voucher settings grid. A row must therefore be selected in both before the button is
    ''' pressed.
    ''' </summary>
    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click

        ' When the main transaction form is not visible, the handler does nothing at all and shows
        ' no message.
        If MainTransaction2.Visible = True Then
            ' Return vouchers are refused before anything is changed. Or evaluates both
            ' comparisons, so CurrentRow must exist even when the first one already matches.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                MsgBox("Please add returned items manually")
                Exit Sub
            End If
            ' Plain text comparison: the stock location shown on this form has to equal the main
            ' form's combo text exactly, including case and spaces.
            If MSStkLocationTextBox.Text <> MainTransaction2.StkLocCombo.Text Then
                MsgBox("Please Select Proper Stock Location")
                Exit Sub
            Else



                ' This pre-scan runs before any cell is written. Finding a blocked row therefore
                ' leaves both grids and the database untouched.
                For Each row As DataGridViewRow In TransactionsTBLDataGridView1.Rows
                    If Not row.IsNewRow Then
                        ' The test trims the value and ignores case, so " conversion enabled "
                        ' also blocks. Nothing is skipped, and a DBNull value turns into empty
                        ' text and does not match.
                        If row.Cells(59).Value IsNot Nothing AndAlso row.Cells(59).Value.ToString().Trim().Equals("Conversion Enabled", StringComparison.OrdinalIgnoreCase) Then
                            MessageBox.Show("Processing cannot continue. This transaction contains unit-converted items. Importing transactions with unit conversions is not supported in the current version of DordaFen ERP. This functionality will be included in a future update..",
                        "Warning",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Warning)
                            ' Return leaves the whole handler, not just the loop. This makes a
                            ' single matching row enough to stop the import.
                            Return
                        End If
                    End If
                Next


                'LOADING CURRENCY CELLS IN MAIN SCREEN
                MainTransaction2.CurrCMB.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value
                ' The currency text is copied before the check below. The check decides the
                ' conversion checkbox purely from that text.
                MainTransaction2.CurrAmountTextBox.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(11).Value

                ' Only the exact text "Home Currency" clears the conversion checkbox. Any other
                ' currency name, including an empty one, sets it.
                If MainTransaction2.CurrCMB.Text = "Home Currency" Then
                    MainTransaction2.CurrConvCheck.Checked = False
                Else
                    MainTransaction2.CurrConvCheck.Checked = True
                End If

                ' Both labels are reset to zero at the start of every run.
                importcountlbl.Text = 0
                nonimportcountlbl.Text = 0

                Dim rowCount As Integer
                Dim LoopCounter As Integer
                Dim RemovecellCount As Integer
                Dim Loopindex1 As Integer
                Dim disbe As String

                ' RowCount + 1 followed by a loop to rowCount - 1 makes the loop run exactly
                ' RowCount times. Each pass handles whatever row is current and then advances the
                ' binding source.
                rowCount = TransactionsTBLDataGridView1.RowCount + 1

                ' MoveFirst is needed so that the pass starts at the first source line and not at
                ' whatever row the user last selected.
                TransactionsTBLBindingSource.MoveFirst()

                For LoopCounter = 1 To Val(rowCount) - 1

                    ' This test is exact and case-sensitive, unlike the trimmed, case-insensitive
                    ' check in the pre-scan.
                    If TransactionsTBLDataGridView1.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                        ' Filtering by item code and main unit happens before the Conv cost boxes
                        ' are read. Their values therefore come from whatever record the filter
                        ' leaves current. The codes are placed directly inside quotes, so a code
                        ' containing a quote changes the filter expression.
                        UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'" & "and ConvMainUnit ='" & TransactionsTBLDataGridView1.CurrentRow.Cells(20).Value & "'"

                        ' A nonzero last cost fills column 50 and the three cost columns 123, 125
                        ' and 127. Otherwise only column 50 is set, from the conversion cost
                        ' price, and the other three keep their earlier values.
                        If Val(ConvLastCostTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ConvLastCostTextBox.Text)
                            TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ConvLastCostTextBox.Text)
                            TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ConvAverageCostTextBox.Text)
                            TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ConvLandingCostTextBox.Text)
                        Else
                            TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ConvCostPriceTextBox.Text)
                        End If
                    Else
                        ' Same pattern without conversion: the item filter is applied first, and
                        ' then the Item cost boxes are read. Val turns empty or non-numeric text
                        ' into 0, so an item with no match gives zero costs.
                        ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView1.CurrentRow.Cells(17).Value & "'"
                        TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value = Val(ItemCostRateTextBox.Text)
                        TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value = Val(ItemLastCostTextBox.Text)
                        TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value = Val(ItemAverageCostTextBox.Text)
                        TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value = Val(ItemLandingCostTextBox.Text)

                    End If

                    'DISCOUNT WORKINGS
                    If TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value <> "0" Then

                        ' The discount amount is a percentage of column 31. For example, 31 = 200
                        ' and 32 = 10 give 33 = 200 × 10 / 100 = 20. When 32 is "0", column 33
                        ' keeps whatever value it already had.
                        TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(32).Value) / 100

                    End If
                    ' Under VAT, a zero rate in column 27 forces the taxable base in column 34 to
                    ' zero. Otherwise the base is 31 − 33. With the numbers above that is 200 − 20
                    ' = 180.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                        If TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value = "0" Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                        Else
                            TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                        End If
                    End If

                    ' Under GST the base depends on the four rate columns 37, 39, 41 and 43
                    ' instead of column 27. If neither tax type label matches, column 34 is not
                    ' touched here.
                    If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                        disbe = TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value

                        ' disbe is built from the four rates. When all of them are zero, Val gives
                        ' 0 and the base is cleared. For example, 37 = 9 and 39 = 9 make it
                        ' nonzero, so column 34 becomes 31 − 33.
                        If Val(disbe) = "0" Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = "0"
                        Else
                            TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                        End If
                    End If

                    ' Column 35 is the tax on one unit of the base at the column 27 rate. With
                    ' base 180 and rate 5: 180 × 5 / 100 = 9.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(27).Value) / 100

                    ' Column 36 is the net per-unit amount plus its tax. Continuing the example:
                    ' (200 − 20) + 9 = 189.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(36).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value) + TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value

                    ' Each of the four GST amounts scales the base by the column 28 multiplier and
                    ' its own rate. For example, base 180, multiplier 3 and rate 9 give 180 × 3 ×
                    ' 9 / 100 = 48.6.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(37).Value) / 100
                    TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(39).Value) / 100
                    TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(41).Value) / 100
                    TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(43).Value) / 100

                    ' Columns 45 to 47 are the gross, discount and base amounts multiplied by
                    ' column 28. With multiplier 3 that gives 600, 60 and 540.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                    TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                    TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value)
                    ' Column 48 adds the column 35 tax scaled by the multiplier to the four GST
                    ' amounts, which are already scaled. With VAT 9 and no GST: 9 × 3 = 27.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(35).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(38).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(40).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(42).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(44).Value)
                    ' Column 49 is the line total: gross minus discount plus all tax. Example:
                    ' (600 − 60) + 27 = 567.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value = (TransactionsTBLDataGridView1.CurrentRow.Cells(45).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(46).Value) + (TransactionsTBLDataGridView1.CurrentRow.Cells(48).Value)

                    ' Column 107 carries the line total only when the scaled base in column 47 is
                    ' zero, so it stays separate from taxed lines. In the example, 47 = 540, so
                    ' 107 becomes 0.
                    If TransactionsTBLDataGridView1.CurrentRow.Cells(47).Value = 0 Then
                        TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(49).Value
                    Else
                        TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value = 0
                    End If

                    ' The per-unit margin is price minus cost minus discount. For example, 200 −
                    ' 150 − 20 = 30. Column 55 scales it by column 28: 30 × 3 = 90.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value - TransactionsTBLDataGridView1.CurrentRow.Cells(33).Value
                    TransactionsTBLDataGridView1.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value


                    ' Column 79 is the cost from column 50 times the multiplier, for example 150 ×
                    ' 3 = 450.
                    TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value

                    ' The advance happens at the end of every pass, so the next pass works on the
                    ' next source line.
                    TransactionsTBLBindingSource.MoveNext()
                Next

                ' The same count-and-advance pattern runs a second time. It starts again from the
                ' first row because the previous loop left the position at the end.
                RemovecellCount = TransactionsTBLDataGridView1.RowCount + 1

                TransactionsTBLBindingSource.MoveFirst()

                For Loopindex1 = 1 To Val(RemovecellCount) - 1

                    ' Only rows whose column 134 holds a positive number are copied. Empty,
                    ' DBNull, zero, negative and non-numeric values leave the row unimported. Its
                    ' first-pass results are still saved below.
                    If TransactionsTBLDataGridView1.CurrentRow IsNot Nothing AndAlso Not IsDBNull(TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value) AndAlso Val(TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value) > 0 Then


                        'WRITING TO MAIN DATAGRID
                        MainTransaction2.TransactionsTBLBindingSource.AddNew()

                        ' After AddNew on the main binding source, CurrentRow of the main grid is
                        ' taken to be the new line. Each new line gets the main form's current
                        ' header values, the literal "User" and the branch label.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MdiMainFrm.VoucherTypeTextBox.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
                        ' The time is stored as 24-hour "HH:mm" text, for example 14:05, not as a
                        ' DateTime.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

                        Dim LoopCounter1 As Integer
                        Dim RowCountTotal1 As Integer
                        LoopCounter1 = 0
                        ' Column 14 of every main grid row is renumbered on each insert, using its
                        ' 1-based position. With three rows the values are 1, 2 and 3.
                        RowCountTotal1 = MainTransaction2.TransactionsTBLDataGridView.RowCount - 1

                        For LoopCounter1 = 0 To RowCountTotal1
                            MainTransaction2.TransactionsTBLDataGridView.Rows(LoopCounter1).Cells(14).Value = LoopCounter1 + 1
                        Next

                        ' Columns 15 to 64 are copied one-to-one from the source row, including
                        ' the amounts the first pass recomputed.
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
                        ' Column 28 of the new line takes the positive column 134 value instead of
                        ' the source's column 28. The amounts copied alongside it were computed
                        ' with the source's column 28.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value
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
                        ' Column 65 is prefixed with a bracketed back-reference built from the
                        ' source's column 1, the prefix box, column 3, the suffix box and column
                        ' 7. For example, "Sales", "INV-" and "42" give " [Sales : INV-42 - "
                        ' followed by column 7's value, "] " and the original column 65 text.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = " [" & TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value & SuffixTextBox.Text & " - " & TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value & "] " & TransactionsTBLDataGridView1.CurrentRow.Cells(65).Value

                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(66).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(67).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(68).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(69).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(70).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(71).Value
                        ' Columns 72 to 75 keep the source's columns 1, 3, 6 and 7, so the new
                        ' line records which document it came from.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(6).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(7).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(79).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(76).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(80).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(80).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(81).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(81).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(82).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(82).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(83).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(83).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(84).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(84).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(85).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(85).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(86).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(86).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(87).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(87).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(88).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(89).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(90).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(91).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(92).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(93).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(94).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(95).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(96).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(97).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(98).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(99).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(100).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(101).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(102).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(103).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(104).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(105).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(106).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(107).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(108).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(108).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(109).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(109).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(110).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(110).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(111).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(112).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(113).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(114).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(115).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(116).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(116).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(117).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(117).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(118).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(120).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(121).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(122).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(123).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(124).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(124).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(125).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(126).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(126).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(127).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(128).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(128).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(129).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(129).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(130).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(130).Value
                        ' The column positions shift here: main column 132 takes source column
                        ' 131, and main column 133 takes the source's document type from column 2.
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(132).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(131).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(133).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value

                        ' The source's pending balance is reduced only after the copy. The new
                        ' line therefore keeps the pre-import values of columns 29 and 30. For
                        ' example, 133 = 10 and 134 = 4 leave 6.
                        If TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value = "Delivery Note" Or TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value = "Sales" Or TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value = "Job Card" Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(30).Value = Val(TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value) - Val(TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value)
                        End If
                        ' Receipt Note lines record the remaining balance in column 29 instead of
                        ' column 30. Other document types get neither column updated.
                        If TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value = "Receipt Note" Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(29).Value = Val(TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value) - Val(TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value)
                        End If


                        ' This method never writes column 133. The flag is set from the balance
                        ' left after this import, column 133 minus column 134, so zero means
                        ' Imported and any other value means Non Imported.
                        If Val(TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value) - Val(TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value) = 0 Then
                            TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported"
                        Else
                            TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Non Imported"
                        End If

                        ' Focus moves to the main grid and column 28 of the new line becomes
                        ' current before the main form's CalculateValues runs for that line.
                        MainTransaction2.TransactionsTBLDataGridView.Focus()
                        MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)

                        MainTransaction2.CalculateValues()

                    End If

                    ' The source position advances on every pass, whether or not the row was
                    ' imported.
                    TransactionsTBLBindingSource.MoveNext()
                Next


                Dim REMARKS1 As String = ""
                ' The remarks line is used only when column 3 is neither DBNull nor blank. It is
                ' then followed by a line break.
                If Not IsDBNull(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value) Then
                    If TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value.ToString().Trim <> "" Then
                        REMARKS1 = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value.ToString() + vbCrLf
                    End If
                End If

                ' ReferMain is overwritten only after all lines are copied. Column 6 of every new
                ' line therefore holds the previous ReferMain text. For example, blank remarks,
                ' "SO", prefix "A" and number "15" give "SO : A15".
                MainTransaction2.ReferMain.Text = REMARKS1 & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & " : " & PrefixTextBox.Text & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & SuffixTextBox.Text

                ' The handler stays in effect for the rest of the method, including the save. If
                ' any assignment below fails, control jumps to ErrorLoad; a DBNull field becomes
                ' empty text. The assignments after a failing one are skipped and those boxes
                ' keep their earlier text.
                On Error GoTo ErrorLoad
                MainTransaction2.RefTxt1.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(12).Value)
                MainTransaction2.RefTxt2.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(13).Value)
                MainTransaction2.RefTxt3.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(14).Value)
                MainTransaction2.RefTxt4.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(15).Value)
                MainTransaction2.RefTxt5.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(16).Value)
                MainTransaction2.RefTxt6.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(17).Value)
                MainTransaction2.RefTxt7.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(18).Value)
                MainTransaction2.RefTxt8.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(19).Value)
                MainTransaction2.RefTxt9.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(20).Value)
                MainTransaction2.RefTxt10.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(21).Value)

                MainTransaction2.NarrationTxt.Text = Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells(24).Value)
' Control reaches this label both by falling through after the narration and through the error
' jump, so the status and save steps below run in both cases.
ErrorLoad:
                Dim balancecolAfter As Double = 0

                ' The header flag is based on the balances left on all source lines, including
                ' those not imported in this run.
                For Each row As DataGridViewRow In TransactionsTBLDataGridView1.Rows
                    If Not row.IsNewRow Then
                        ' Skip the new row placeholder

                        balancecolAfter += Val(row.Cells(133).Value)
                        ' Only positive column 134 values reduce the total. Rows with nothing
                        ' entered count their whole column 133 balance.
                        If Not IsDBNull(row.Cells(134).Value) AndAlso Val(row.Cells(134).Value) > 0 Then
                            balancecolAfter -= Val(row.Cells(134).Value)
                        End If

                    End If
                Next

                ' For example, two rows with 133 = 10 and 5, where only the first has 134 = 10,
                ' give 15 − 10 = 5. The header status is then "Non Imported".
                If Val(balancecolAfter) = 0 Then
                    TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
                Else
                    TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Non Imported"
                End If


                ' Validate commits any grid cell still being edited, and EndEdit pushes the
                ' binding source's edit into the DataTable. Only then does Update write the lines,
                ' including the first pass's recomputed costs and totals.
                Me.Validate()
                TransactionsTBLBindingSource.EndEdit()
                Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                ' The header is saved after the lines, through the same dataset. The new lines on
                ' the main form are only added to its binding source here and are not saved by
                ' this handler.
                Me.Validate()
                TransactionSingleTBLBindingSource.EndEdit()
                Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)

                ' With the checkbox ticked, the form stays open, so the user can import from
                ' another source document.
                If DontCloseChk.Checked = False Then
                    Me.Close()
                End If
            End If
        End If


    End Sub

End Class
End Namespace
