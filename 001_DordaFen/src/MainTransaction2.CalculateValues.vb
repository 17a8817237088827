' Recalculates the derived price, discount, tax, total and currency columns of the transactions
' grid's current row after one cell changes, choosing which inputs to rebuild from the column
' number held in CellNoTxt. It reads the voucher type from column 1 of the voucher-settings grid's
' current row, the tax regime from MdiMainFrm.ComTaxTypeLabel1, and the currency-conversion
' controls, then writes results back into the same row. Later steps read cells that earlier steps
' have just written, so the order of the blocks matters. Once the row arithmetic is finished it
' calls CalculateTotals. It may also run ViewStkBtn_Click and rawcostbtn_Click, and it updates the
' item binding-source filter and MessageLBL to compare the row's net price with
' ItemCostRateTextBox2.
Partial Public Class MainTransaction2
    Inherits Form

    ''' <summary>
    ''' Works in three stages. First, the edited value is converted into the per-unit columns 31
    ''' (rate) and 33 (per-unit discount). Next, a shared chain from column 34 onward multiplies
    ''' those per-unit values by column 28 to produce line amounts. Last, follow-up work runs:
    ''' markup columns, messages, row colouring and the columns computed at the end. A new input
    ''' branch must write columns 31 and 33 before the shared chain runs, or its result will be
    ''' overwritten.
    ''' </summary>
    Public Function CalculateValues() As String
        ' Column 114 on a Physical Stock voucher runs ViewStkBtn_Click first, so QtyDisplay is
        ' read only after that handler has run. Column 28 becomes the difference: with 114=50 and
        ' QtyDisplay=42, column 28 becomes 8.
        If CellNoTxt.Text = "114" Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                ViewStkBtn_Click(Nothing, Nothing)
                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(114).Value) - Val(QtyDisplay.Text)
            End If
        End If
        ' Only edits to these columns drive the main recalculation. Any other column skips
        ' straight to the Production check and the steps that run on every call. Column 114 is in
        ' this list, so the stock adjustment above then flows into the full recalculation.
        If CellNoTxt.Text = "28" Or CellNoTxt.Text = "31" Or CellNoTxt.Text = "32" Or CellNoTxt.Text = "33" Or CellNoTxt.Text = "45" Or CellNoTxt.Text = "49" Or CellNoTxt.Text = "46" Or CellNoTxt.Text = "96" Or CellNoTxt.Text = "97" Or CellNoTxt.Text = "98" Or CellNoTxt.Text = "99" Or CellNoTxt.Text = "100" Or CellNoTxt.Text = "101" Or CellNoTxt.Text = "111" Or CellNoTxt.Text = "114" Or CellNoTxt.Text = "50" Then
            If CellNoTxt.Text = "31" Then
                ' With conversion on, the typed value is treated as foreign currency and
                ' multiplied by CurrAmountTextBox. For example, 10 at a factor of 3.5 is stored as
                ' 35.
                If CurrConvCheck.Checked = True Then
                    Dim RateFC As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                    Dim RateHC As String = Val(RateFC) * Val(CurrAmountTextBox.Text)
                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(RateHC)
                End If
                ' Removes an included tax from the rate using the percentage in column 27. This
                ' runs after conversion, so the converted value is the one reduced. For example,
                ' 118 with 18% becomes 118 / 118 * 100 = 100.
                If TaxModeCmb.Text = "Rate Included Tax" Then
                    Dim R1 As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                    Dim TaxPer As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                    Dim ActualP As String = Val(TaxPer) + 100
                    Dim Rate As String = Val(R1) / Val(ActualP) * 100
                    TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(Rate)
                End If
            End If
            If CellNoTxt.Text = "45" Then
                ' A typed line amount replaces any earlier discount, so columns 32, 33 and 46 are
                ' cleared whenever any of them is positive.
                If Val(TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) > 0 Or Val(TransactionsTBLDataGridView.CurrentRow.Cells(33).Value) > 0 Or Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) > 0 Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = 0
                    TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = 0
                End If
                If CurrConvCheck.Checked = True Then
                    Dim AmtFC As String = TransactionsTBLDataGridView.CurrentRow.Cells(45).Value
                    Dim AmtHC As String = Val(AmtFC) * Val(CurrAmountTextBox.Text)
                    TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = Val(AmtHC)
                End If
                ' Derives the per-unit rate from the line amount. With 45=500 and 28=4, column 31
                ' becomes 125, and the chain below rebuilds 45 as 125 * 4 = 500.
                TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
            End If
            If CellNoTxt.Text = "49" Then
                ' A typed total in column 49 likewise clears the discount columns before the rate
                ' is worked back from it.
                If Val(TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) > 0 Or Val(TransactionsTBLDataGridView.CurrentRow.Cells(33).Value) > 0 Or Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) > 0 Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = 0
                    TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = 0
                End If
                If CurrConvCheck.Checked = True Then
                    Dim AmtFC As String = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
                    Dim AmtHC As String = Val(AmtFC) * Val(CurrAmountTextBox.Text)
                    TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = Val(AmtHC)
                End If
                Dim ActAmount As String = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
                ' Sums the five tax-rate columns so the tax can be stripped from the total. With
                ' numeric cells 27=18 and the others 0, the divisor is 118.
                Dim TotalPercentage As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value + TransactionsTBLDataGridView.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
                Dim ActAmountPercentage As String = Val(TotalPercentage) + 100
                Dim ActAmountRate As String = Val(ActAmount) / Val(ActAmountPercentage) * 100
                ' Worked example: 49=1180 gives 1180 / 118 * 100 = 1000. With 28=10, column 31
                ' becomes 100.
                Dim ActRate As String = Val(ActAmountRate) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(ActRate)
            End If
            If CellNoTxt.Text = "32" Then
                ' Turns the discount percentage into a per-unit discount amount. With 31=200 and
                ' 32=5, column 33 becomes 10.
                TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100
            End If
            If CellNoTxt.Text = "46" Then
                ' A typed total discount is converted the same way as the other amounts, then
                ' spread per unit. With 46=40 and 28=4, column 33 becomes 10, and the percentage
                ' in column 32 is recomputed further down.
                If CurrConvCheck.Checked = True Then
                    Dim AmtFC As String = TransactionsTBLDataGridView.CurrentRow.Cells(46).Value
                    Dim AmtHC As String = Val(AmtFC) * Val(CurrAmountTextBox.Text)
                    TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Val(AmtHC)
                End If
                TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) / TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            End If
            ' For inward voucher types, column 50 holds the net per-unit price (31 - 33) for GOODS
            ' rows and 0 for any other category. Other voucher types leave column 50 unchanged.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "GOODS" Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
                Else
                    TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0
                End If
            End If
            ' Under VAT, column 34 is the net per-unit price, or "0" when column 27 holds "0". A
            ' zero base then carries through to every tax amount below.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                If TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0" Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = "0"
                Else
                    TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
                End If
            End If
            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                ' Under GST, the base is zeroed only when the four rates in columns 37, 39, 41 and
                ' 43 add up to zero.
                Dim GSTTaxType As String = TransactionsTBLDataGridView.CurrentRow.Cells(37).Value + TransactionsTBLDataGridView.CurrentRow.Cells(39).Value + TransactionsTBLDataGridView.CurrentRow.Cells(41).Value + TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
                If Val(GSTTaxType) = "0" Then
                    TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = "0"
                Else
                    TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
                End If
            End If
            ' Column 35 is a per-unit tax from column 27 and is multiplied by quantity later, at
            ' column 48. Columns 38 to 44 are already line amounts. With 34=100, 27=18, 28=4 and
            ' 37=9, column 35 becomes 18 and column 38 becomes 36.
            TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(27).Value) / 100
            ' Column 36 is the per-unit price after discount plus the per-unit tax in column 35.
            TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView.CurrentRow.Cells(33).Value) + TransactionsTBLDataGridView.CurrentRow.Cells(35).Value
            TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView.CurrentRow.Cells(37).Value) / 100
            TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView.CurrentRow.Cells(39).Value) / 100
            TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView.CurrentRow.Cells(41).Value) / 100
            TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value * TransactionsTBLDataGridView.CurrentRow.Cells(43).Value) / 100
            ' Rebuilds the line amounts from per-unit values, overwriting whatever was typed into
            ' 45 or 46. That is why the branches above first convert those entries into columns 31
            ' and 33.
            TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.CurrentRow.Cells(33).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.CurrentRow.Cells(34).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            ' Total tax for the line. Continuing the example with only 27=18: 18 * 4 + 0 = 72.
            TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(35).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + TransactionsTBLDataGridView.CurrentRow.Cells(38).Value + TransactionsTBLDataGridView.CurrentRow.Cells(40).Value + TransactionsTBLDataGridView.CurrentRow.Cells(42).Value + TransactionsTBLDataGridView.CurrentRow.Cells(44).Value
            ' Line total is gross minus discount plus tax. With 31=100, 33=0, 28=4 and 27=18, this
            ' gives 400 - 0 + 72 = 472.
            TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(45).Value - TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) + TransactionsTBLDataGridView.CurrentRow.Cells(48).Value
            ' Column 107 receives the whole line total only when the taxable line amount in column
            ' 47 is zero, for example when the tax base was set to "0" above. Otherwise it is 0.
            If TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = 0 Then
                TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
            Else
                TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = 0
            End If
            ' For inward GOODS rows, column 50 equals 31 - 33, so column 54 comes out 0. Elsewhere
            ' column 50 is often 0 and column 54 equals the net price.
            TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = (TransactionsTBLDataGridView.CurrentRow.Cells(31).Value - TransactionsTBLDataGridView.CurrentRow.Cells(50).Value) - TransactionsTBLDataGridView.CurrentRow.Cells(33).Value 'Taxable amount for Vat
            ' Column 55 is only an intermediate value here; it is reduced by column 113 two lines
            ' below. The final value is 54 * 28 - 54 * 111.
            TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value 'Taxable amount for GST
            TransactionsTBLDataGridView.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(28).Value 'Trade Amt
            ' Columns 112 and 113 scale the rate and the column 54 amount by column 111 instead of
            ' by column 28.
            TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * TransactionsTBLDataGridView.CurrentRow.Cells(111).Value 'Tax Inclusive Amt
            TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value * TransactionsTBLDataGridView.CurrentRow.Cells(111).Value 'Trade Tax Incl Amt
            TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.CurrentRow.Cells(55).Value - TransactionsTBLDataGridView.CurrentRow.Cells(113).Value 'Tax Non-Inclusive Amt
            ' Records the currency name and factor in 88 and 89. Columns 90 to 95 then divide the
            ' home amounts by that factor. With 31=35 and 89=3.5, column 90 becomes 10, and with
            ' 28=4 column 91 becomes 40.
            If CurrConvCheck.Checked = True Then
                TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = CurrCMB.Text
                TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = CurrAmountTextBox.Text
                TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(90).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(91).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(92).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(48).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(49).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            Else
                ' Without conversion the factor is "1", so the same formulas copy the home values
                ' into 90 to 95 unchanged.
                TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = "Home Currency"
                TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = "1"
                TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(90).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(91).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(92).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(48).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(49).Value) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(89).Value)
            End If
            ' The markup columns (96/97, 98/99, 100/101) are handled only for a non-zero rate.
            ' When ExtraAcAmt is non-zero they are based on column 83; otherwise they are based on
            ' column 31.
            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) <> 0 Then
                If Val(ExtraAcAmt.Text) <> 0 Then

                    ' A runtime error anywhere in this branch jumps to L0, and the remaining
                    ' markup steps are skipped.
                    On Error GoTo L0

                    If CellNoTxt.Text = "96" Or CellNoTxt.Text = "97" Or CellNoTxt.Text = "98" Or CellNoTxt.Text = "99" Or CellNoTxt.Text = "100" Or CellNoTxt.Text = "101" Then
                        ' The percentage is applied to column 83, and the result is added to
                        ' column 83. With 83=120 and 96=10, this gives 97=132.
                        If CellNoTxt.Text = "96" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                                Dim A1 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A1)
                            End If
                        End If
                        ' Editing an amount works the percentage back out, but only when a
                        ' percentage already exists. With 97=150 and 83=120, this gives 96 = 30 /
                        ' 120 * 100 = 25.
                        If CellNoTxt.Text = "97" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) * 100)
                            End If
                        End If
                        ' The 98/99 pair follows the same rules as 96/97 with the same base.
                        If CellNoTxt.Text = "98" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                                Dim A2 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A2)
                            End If
                        End If
                        If CellNoTxt.Text = "99" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) * 100)
                            End If
                        End If
                        ' The 100/101 pair follows the same rules again.
                        If CellNoTxt.Text = "100" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                                Dim A3 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A3)
                            End If
                        End If
                        If CellNoTxt.Text = "101" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value)) * 100)
                            End If
                        End If
L0:
                    Else
                        ' When the edit was not a markup cell, any non-zero percentage in the
                        ' three text boxes overwrites the row's stored percentage. Each non-zero
                        ' percentage then recomputes its paired amount. With 83=120 and a box
                        ' value of 10, column 97 becomes 132.
                        On Error GoTo L2

                        If Val(SalesRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = Val(SalesRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                            Dim A1 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A1)
                        End If
                        If Val(WholeSaleRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = Val(WholeSaleRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                            Dim A2 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A2)
                        End If
                        If Val(MRPRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = Val(MRPRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                            Dim A3 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(83).Value) + Val(A3)
                        End If
                    End If
L2:
                Else
                    ' The same markup logic as above, with column 31 as the base. Any error jumps
                    ' to L4.
                    On Error GoTo L4
                    If CellNoTxt.Text = "96" Or CellNoTxt.Text = "97" Or CellNoTxt.Text = "98" Or CellNoTxt.Text = "99" Or CellNoTxt.Text = "100" Or CellNoTxt.Text = "101" Then
                        If CellNoTxt.Text = "96" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                                ' With 31=80 and 96=25, column 97 becomes 80 + 20 = 100.
                                Dim A1 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A1)
                            End If
                        End If
                        If CellNoTxt.Text = "97" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                                ' Reverse case: with 97=100 and 31=80, column 96 becomes 20 / 80 *
                                ' 100 = 25.
                                TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(97).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) * 100)
                            End If
                        End If
                        If CellNoTxt.Text = "98" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                                Dim A2 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A2)
                            End If
                        End If
                        If CellNoTxt.Text = "99" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(99).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) * 100)
                            End If
                        End If
                        If CellNoTxt.Text = "100" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                                Dim A3 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) / 100)
                                TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A3)
                            End If
                        End If
                        If CellNoTxt.Text = "101" Then
                            If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                                TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = (((Val(TransactionsTBLDataGridView.CurrentRow.Cells(101).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value)) * 100)
                            End If
                        End If
L4:
                    Else
                        ' Defaults from the percentage text boxes, based on column 31. Any error
                        ' here jumps to L6.
                        On Error GoTo L6
                        If Val(SalesRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = Val(SalesRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) <> 0 Then
                            Dim A1 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(96).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A1)
                        End If
                        If Val(WholeSaleRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = Val(WholeSaleRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) <> 0 Then
                            Dim A2 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(98).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A2)
                        End If
                        If Val(MRPRatePercentageTextBox.Text) <> 0 Then
                            TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = Val(MRPRatePercentageTextBox.Text)
                        End If
                        If Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) <> 0 Then
                            Dim A3 As String = (Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(100).Value) / 100)
                            TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) + Val(A3)
                        End If
                    End If
L6:
                End If
            End If
            ' Recomputes the discount percentage from the rebuilt line amounts, which is why this
            ' runs after columns 45 and 46 are rewritten. With 45=400 and 46=40, column 32 becomes
            ' 40 / 400 * 100 = 10.
            If CellNoTxt.Text = "33" Or CellNoTxt.Text = "46" Then
                Dim ActualAmount As String = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
                TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = ((Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(ActualAmount)) / Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value)) * 100
            End If
            ' Called only after every per-row cell above has been written, so it sees the finished
            ' row.
            CalculateTotals()
            ' For outward voucher types, the item list is filtered to the row's item code in
            ' column 17, and the net price (31 - 33) is compared with ItemCostRateTextBox2.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                ' In heavy-item mode the item table is refilled for this single item code, using
                ' the connection string from MdiMainFrm.DTConText, before filtering. Otherwise the
                ' filter is applied only to rows already loaded.
                If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                    Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    Me.ItemHeadTblTableAdapter.FillByItcodeContinue(Me.DordaFenDBDataSet.ItemHeadTbl, TransactionsTBLDataGridView.CurrentRow.Cells(17).Value, "Continue")
                    Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                Else
                    Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                End If
                CostMinDiscTxt.Text = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(33).Value)
                ' Exactly one of the three comparisons below matches, so each call leaves
                ' MessageLBL in a single state.
                If Val(CostMinDiscTxt.Text) = Val(ItemCostRateTextBox2.Text) Then
                    MessageLBL.Text = "Enterd Price Is Cost Price"
                    MessageLBL.ForeColor = Color.Black
                    MessageLBL.BackColor = Color.DarkOrange
                End If
                If Val(CostMinDiscTxt.Text) < Val(ItemCostRateTextBox2.Text) Then
                    MessageLBL.Text = "Enterd Price Is Less Than Cost Price"
                    MessageLBL.ForeColor = Color.White
                    MessageLBL.BackColor = Color.Red
                End If
                ' A price above cost clears the message and sets both colours to white.
                If Val(CostMinDiscTxt.Text) > Val(ItemCostRateTextBox2.Text) Then
                    MessageLBL.Text = ""
                    MessageLBL.ForeColor = Color.White
                    MessageLBL.BackColor = Color.White
                End If
            End If
            ' For inward voucher types, including Sales Return, the net price is compared with the
            ' previous cost instead. The message reports the difference.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & TransactionsTBLDataGridView.CurrentRow.Cells(17).Value & "'"
                CostMinDiscTxt.Text = Val(TransactionsTBLDataGridView.CurrentRow.Cells(31).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(33).Value)
                If Val(CostMinDiscTxt.Text) = Val(ItemCostRateTextBox2.Text) Then
                    MessageLBL.Text = "Same Cost As Previous"
                    MessageLBL.ForeColor = Color.White
                    MessageLBL.BackColor = Color.Green
                End If
                If Val(CostMinDiscTxt.Text) > Val(ItemCostRateTextBox2.Text) Then
                    ' With a net price of 110 and a previous cost of 100, the message shows
                    ' Increased: 10.
                    Dim IncreasedValue As String = Val(CostMinDiscTxt.Text) - Val(ItemCostRateTextBox2.Text)
                    MessageLBL.Text = "Cost Price Increased" & "    |     " & "Previous Cost: " & ItemCostRateTextBox2.Text & "    |     " & "Increased: " & IncreasedValue
                    MessageLBL.ForeColor = Color.White
                    MessageLBL.BackColor = Color.Red
                End If
                If Val(CostMinDiscTxt.Text) < Val(ItemCostRateTextBox2.Text) Then
                    ' This difference is computed in the same order as above, so a decrease is
                    ' shown as a negative number. For example, 90 against 100 shows Decreased:
                    ' -10.
                    Dim DecreasedValue As String = Val(CostMinDiscTxt.Text) - Val(ItemCostRateTextBox2.Text)
                    MessageLBL.Text = "Cost Price Decreased" & "    |     " & "Previous Cost: " & ItemCostRateTextBox2.Text & "    |     " & "Decreased: " & DecreasedValue
                    MessageLBL.ForeColor = Color.White
                    MessageLBL.BackColor = Color.DarkGreen
                End If
            End If
        End If
        ' Runs for every Production voucher, whichever column was edited.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            rawcostbtn_Click(Nothing, Nothing)
        End If

        ' This step and the rest of the method run on every call, even when CellNoTxt matched none
        ' of the columns above. Each of the five rate columns is applied to the net price in
        ' column 50.
        Dim CGST4 As String = (TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(27).Value) / 100
        Dim SGST41 As String = (TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(37).Value) / 100
        Dim IGST9 As String = (TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(39).Value) / 100
        Dim Cess As String = (TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(41).Value) / 100
        Dim Att As String = (TransactionsTBLDataGridView.CurrentRow.Cells(50).Value * TransactionsTBLDataGridView.CurrentRow.Cells(43).Value) / 100
        ' With 50=100, 27=18 and the other rates 0, column 116 becomes 118. When column 50 is 0,
        ' column 116 is 0 as well.
        TransactionsTBLDataGridView.CurrentRow.Cells(116).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value + Val(CGST4) + Val(SGST41) + Val(IGST9) + Val(Cess) + Val(Att)


        ' Colours the row's text by the category in column 19. Any category not listed here falls
        ' back to black.
        If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "GOODS" Then
            TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
        Else
            If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "SERVICES" Then
                TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Blue
            Else
                If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "GROUP ITEMS" Then
                    TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Teal
                Else
                    If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "FINISHED GOODS" Then
                        TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.DarkGoldenrod
                    Else
                        If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "FIXED ASSET" Then
                            TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.DarkViolet
                        Else
                            If TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "CONSUMABLES" Then
                                TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.DarkGreen
                            Else
                                TransactionsTBLDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Column 121 is the percentage in column 120 applied to the discounted line amount. With
        ' 45=400, 46=40 and 120=2, the result is 360 * 2 / 100 = 7.2.
        Dim ActualAmount1 As String = Val(TransactionsTBLDataGridView.CurrentRow.Cells(45).Value) - Val(TransactionsTBLDataGridView.CurrentRow.Cells(46).Value)
        TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = (Val(ActualAmount1) * TransactionsTBLDataGridView.CurrentRow.Cells(120).Value) / 100
    End Function
End Class
