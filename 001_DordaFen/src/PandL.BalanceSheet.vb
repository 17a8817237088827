Imports System.Data.SqlClient
Partial Public Class PandL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the chain with the Capital section, filling the liabilities grid with capital groups
    ''' and their ledgers before handing over to BSLiabilities_Click. The handlers here only append
    ''' rows, so whatever the grids already hold stays above the new rows.
    ''' </summary>
    Private Sub CapitalBtn_Click(sender As Object, e As EventArgs)

        ' The sums below read LedgerHeadTblDataGridView rather than the binding source, so they
        ' rely on the grid being bound through LedgerHeadTblBindingSource and counting only the
        ' rows that pass this filter.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Capital'"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Capital'"

        ' The running total is a String, so each += goes through VB's late-bound + on the text and
        ' the cell's Object value. Column 8 is summed here into OpenignLiabilityTxt, and column 5
        ' is summed in the next loop into CurrentLiabilityTxt.
        Dim sumvalue0 As String = 0
        For j = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue0 += LedgerHeadTblDataGridView.Rows(j).Cells(8).Value
        Next
        OpenignLiabilityTxt.Text = sumvalue0

        Dim sumvalue1 As String = 0
        For j2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue1 += LedgerHeadTblDataGridView.Rows(j2).Cells(5).Value
        Next
        CurrentLiabilityTxt.Text = sumvalue1


        ' Val reads both boxes back as numbers, so 1500 and -400 give 1100. Each later section
        ' step overwrites these three boxes, so after the chain they hold the Assets figures.
        TotalLiabilityTxt.Text = Val(OpenignLiabilityTxt.Text) + Val(CurrentLiabilityTxt.Text)


        ' counter is RowCount + 1 and the count starts at 1 with a strict less-than test, so the
        ' loop runs exactly RowCount times, once per visible group. With no groups it does not run
        ' at all.
        Dim counter As Integer = AccountGroupHeadDataGridView.RowCount + 1
        Dim convertDBL As Integer
        ' The loop reads AccountGroupHeadDataGridView.CurrentRow rather than an index. It
        ' therefore depends on this MoveFirst, and on the MoveNext at the loop end, moving the
        ' grid's current row in step with the binding source.
        AccountGroupHeadBindingSource.MoveFirst()
        convertDBL = 1
        Do While convertDBL < Val(counter)

            ' Replaces the section filter with one that keeps only ledgers whose LedLedgerType
            ' equals this group's name. Single quotes are doubled so that a name containing an
            ' apostrophe still forms a valid filter literal.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Convert.ToString(AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"
            ' The group's column-8 total goes to tempanstxtt and its column-5 total to tempans2.
            ' Both boxes are read again for the heading and its amount, so these writes must come
            ' first.
            Dim sumvalue As String = 0
            For i = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                sumvalue += LedgerHeadTblDataGridView.Rows(i).Cells(8).Value
            Next

            tempanstxtt.Text = sumvalue

            Dim temsum As String = 0
            For I2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                temsum += LedgerHeadTblDataGridView.Rows(I2).Cells(5).Value
            Next

            tempans2.Text = temsum

            ' Group total as a number: a column-8 sum of -1500 plus a column-5 sum of 265.5 gives
            ' -1234.5.
            totaltemptxt.Text = Val(tempans2.Text) + Val(tempanstxtt.Text)

            '====Desimal Format
            Dim RoundPlace As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ' CDbl parses the text that Val produced and rounds it with the format held in
            ' MdiMainFrm.ComDesimalPlsTextBox. With "N2", for example, -1234.5 becomes
            ' "-1,234.50", and the two Replace calls then leave "1234.50", an unsigned figure used
            ' only inside the heading text.
            totaltemptxt.Text = String.Format(RoundPlace, CDbl(totaltemptxt.Text))
            totaltemptxt.Text = totaltemptxt.Text.Replace(",", String.Empty)
            totaltemptxt.Text = totaltemptxt.Text.Replace("-", "")
            '====Desimal Format

            If Val(totaltemptxt.Text) = 0 Then
            Else

                ' Groups whose rounded total is zero get no heading row. The next line writes to
                ' CurrentRow straight after SelectNewRow receives the grid and the AddNew item, so
                ' it relies on that call making the new row current.
                SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
                ' The heading is six spaces, the group name and the unsigned rounded total in
                ' brackets, for example "      GroupA  [1234.50]".
                BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "      " + AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + totaltemptxt.Text + "]"
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                Dim firstchr As String
                ' Column 4 takes the unrounded group total with its sign flipped, testing the
                ' first character of its text. So -1234.5 is stored as 1234.5, and 300 is stored
                ' as the string "-300".
                Dim Runningvaluenametot As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                Dim Runningvaluenametot2 As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                firstchr = Microsoft.VisualBasic.Left(Runningvaluenametot, 1)


                If firstchr = "-" Then
                    Runningvaluenametot = Runningvaluenametot.Replace("-", "")
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = Val(Runningvaluenametot)
                Else
                    Dim TOTALOPE As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                    Dim TOTSS As String = "-" & TOTALOPE

                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = TOTSS
                End If
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            End If


            '================================================='''''''''''''''''''=================================
            Dim counter4 As Integer = LedgerHeadTblDataGridView.RowCount + 1
            Dim convertDBL4 As Integer
            ' Walks every ledger in the group's filtered view by binding-source position. counter4
            ' gives RowCount passes, and MoveFirst makes CurrentRow start at the first ledger.
            LedgerHeadTblBindingSource.MoveFirst()
            convertDBL4 = 1

            Do While convertDBL4 < Val(counter4)

                ' The line total is column 8 plus column 5 of the current ledger. It is kept in
                ' lieblinetot, which the branches below read and may rewrite.
                lieblinetot.Text = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value) + Val(LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value)

                ' Val returns a Double, and late binding compares it numerically with the string
                ' "0", so a ledger whose total is zero gets no row.
                If Val(lieblinetot.Text) = "0" Then

                Else
                    SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())

                    ' Ledger rows are indented twelve spaces, twice the heading's six, so they
                    ' read as children of the heading above. Columns 1 and 2 copy the ledger's
                    ' columns 8 and 5 unchanged.
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "            " + LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(1).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    Dim firstchr2 As String
                    Dim Runningvaluenametotline As String = lieblinetot.Text
                    Dim Runningvaluenametotline2 As String = lieblinetot.Text
                    firstchr2 = Microsoft.VisualBasic.Left(Runningvaluenametotline, 1)


                    ' As with the heading, column 3 gets the line total with its sign flipped:
                    ' -250 is stored as 250 after the minus is stripped from lieblinetot, and 80
                    ' is stored as the string "-80".
                    If firstchr2 = "-" Then
                        lieblinetot.Text = lieblinetot.Text.Replace("-", "")
                        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(3).Value = Val(lieblinetot.Text)
                    Else

                        Dim TOTSS As String = "-" & lieblinetot.Text

                        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(3).Value = TOTSS
                    End If
                End If
                ' Only MoveNext advances the ledger's CurrentRow; convertDBL4 just counts the
                ' passes.
                LedgerHeadTblBindingSource.MoveNext()
                convertDBL4 += 1
            Loop

            '================================================='''''''''''''''''''=================================


            AccountGroupHeadBindingSource.MoveNext()
            ' convertDBL only counts passes; the next group's row comes from the MoveNext just
            ' above.
            convertDBL += 1

        Loop

        ' Resets the group position, then passes sender and e to the Liabilities step, which sets
        ' both filters itself.
        AccountGroupHeadBindingSource.MoveFirst()
        BSLiabilities_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Second step of the chain, called from CapitalBtn_Click. It repeats the Capital steps with
    ''' 'Liabilities' as the filter value and appends below the capital rows in the same grid,
    ''' flipping signs the same way.
    ''' </summary>
    Private Sub BSLiabilities_Click(sender As Object, e As EventArgs)

        ' Overwrites the filters left by the Capital step, whose ledger filter was still the last
        ' group's LedLedgerType test.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Liabilities'"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Liabilities'"

        Dim sumvalue0 As String = 0
        For j = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue0 += LedgerHeadTblDataGridView.Rows(j).Cells(8).Value
        Next
        OpenignLiabilityTxt.Text = sumvalue0

        Dim sumvalue1 As String = 0
        For j2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue1 += LedgerHeadTblDataGridView.Rows(j2).Cells(5).Value
        Next
        CurrentLiabilityTxt.Text = sumvalue1


        ' These three boxes now hold the Liabilities section sums, replacing the Capital figures.
        TotalLiabilityTxt.Text = Val(OpenignLiabilityTxt.Text) + Val(CurrentLiabilityTxt.Text)


        Dim counter As Integer = AccountGroupHeadDataGridView.RowCount + 1
        Dim convertDBL As Integer
        AccountGroupHeadBindingSource.MoveFirst()
        convertDBL = 1
        ' One pass per liabilities group, counted and positioned as in the Capital step.
        Do While convertDBL < Val(counter)

            ' Group-name filter with apostrophes doubled, as in the Capital step.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Convert.ToString(AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"
            Dim sumvalue As String = 0
            For i = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                sumvalue += LedgerHeadTblDataGridView.Rows(i).Cells(8).Value
            Next

            tempanstxtt.Text = sumvalue

            Dim temsum As String = 0
            For I2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                temsum += LedgerHeadTblDataGridView.Rows(I2).Cells(5).Value
            Next

            tempans2.Text = temsum

            totaltemptxt.Text = Val(tempans2.Text) + Val(tempanstxtt.Text)

            '====Desimal Format
            Dim RoundPlace As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ' Rounds to the shared decimal setting, then drops commas and the minus sign for the
            ' bracketed heading figure.
            totaltemptxt.Text = String.Format(RoundPlace, CDbl(totaltemptxt.Text))
            totaltemptxt.Text = totaltemptxt.Text.Replace(",", String.Empty)
            totaltemptxt.Text = totaltemptxt.Text.Replace("-", "")
            '====Desimal Format

            If Val(totaltemptxt.Text) = 0 Then
            Else

                ' Heading row for this group, appended under the capital rows.
                SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
                BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "      " + AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + totaltemptxt.Text + "]"
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                Dim firstchr As String
                Dim Runningvaluenametot As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                Dim Runningvaluenametot2 As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                firstchr = Microsoft.VisualBasic.Left(Runningvaluenametot, 1)


                ' Column 4 gets the sign-flipped total: -80 is stored as 80, and 80 as "-80".
                If firstchr = "-" Then
                    Runningvaluenametot = Runningvaluenametot.Replace("-", "")
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = Val(Runningvaluenametot)
                Else
                    Dim TOTALOPE As String = Val(tempans2.Text) + Val(tempanstxtt.Text)
                    Dim TOTSS As String = "-" & TOTALOPE

                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = TOTSS
                End If
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            End If


            '================================================='''''''''''''''''''=================================
            Dim counter4 As Integer = LedgerHeadTblDataGridView.RowCount + 1
            Dim convertDBL4 As Integer
            LedgerHeadTblBindingSource.MoveFirst()
            convertDBL4 = 1

            ' Per-ledger pass over the group's filtered ledgers, driven by MoveFirst and MoveNext
            ' on the binding source.
            Do While convertDBL4 < Val(counter4)

                lieblinetot.Text = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value) + Val(LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value)

                ' Ledgers whose line total is zero are skipped.
                If Val(lieblinetot.Text) = "0" Then

                Else
                    SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())

                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "            " + LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(1).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                    BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    Dim firstchr2 As String
                    Dim Runningvaluenametotline As String = lieblinetot.Text
                    Dim Runningvaluenametotline2 As String = lieblinetot.Text
                    firstchr2 = Microsoft.VisualBasic.Left(Runningvaluenametotline, 1)


                    ' Column 3 gets the sign-flipped line total, as in the Capital step.
                    If firstchr2 = "-" Then
                        lieblinetot.Text = lieblinetot.Text.Replace("-", "")
                        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(3).Value = Val(lieblinetot.Text)
                    Else

                        Dim TOTSS As String = "-" & lieblinetot.Text

                        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(3).Value = TOTSS
                    End If
                End If
                LedgerHeadTblBindingSource.MoveNext()
                convertDBL4 += 1
            Loop

            '================================================='''''''''''''''''''=================================


            AccountGroupHeadBindingSource.MoveNext()
            convertDBL += 1

        Loop

        ' Resets the group position before starting the Assets step.
        AccountGroupHeadBindingSource.MoveFirst()
        BSAssets_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Third step of the chain, with the same structure as the liability steps. It writes to the
    ''' assets grid instead and keeps the computed signs of group and ledger amounts.
    ''' </summary>
    Private Sub BSAssets_Click(sender As Object, e As EventArgs)

        ' Replaces the Liabilities filters left over from the previous step.
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Assets'"
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Assets'"

        Dim sumvalue0 As String = 0
        For j = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue0 += LedgerHeadTblDataGridView.Rows(j).Cells(8).Value
        Next
        OpenignLiabilityTxt.Text = sumvalue0

        Dim sumvalue1 As String = 0
        For j2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
            sumvalue1 += LedgerHeadTblDataGridView.Rows(j2).Cells(5).Value
        Next
        CurrentLiabilityTxt.Text = sumvalue1


        ' These are the last writes to the three boxes in the chain, so they end up holding the
        ' Assets figures.
        TotalLiabilityTxt.Text = Val(OpenignLiabilityTxt.Text) + Val(CurrentLiabilityTxt.Text)


        Dim counter As Integer = AccountGroupHeadDataGridView.RowCount + 1
        Dim convertDBL As Integer
        AccountGroupHeadBindingSource.MoveFirst()
        convertDBL = 1
        Do While convertDBL < Val(counter)

            ' Group-name filter with apostrophes doubled, as in the earlier steps.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & Convert.ToString(AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'"
            Dim sumvalue As String = 0
            For i = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                sumvalue += LedgerHeadTblDataGridView.Rows(i).Cells(8).Value
            Next

            tempanstxtt.Text = sumvalue

            Dim temsum As String = 0
            For I2 = 0 To LedgerHeadTblDataGridView.RowCount - 1 Step + 1
                temsum += LedgerHeadTblDataGridView.Rows(I2).Cells(5).Value
            Next

            tempans2.Text = temsum

            ' The operands are summed in the opposite order to the liability steps, which gives
            ' the same total.
            totaltemptxt.Text = Val(tempanstxtt.Text) + Val(tempans2.Text)

            '====Desimal Format
            Dim RoundPlace As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ' Only the bracketed heading figure is rounded and unsigned; column 4 below uses the
            ' raw sum.
            totaltemptxt.Text = String.Format(RoundPlace, CDbl(totaltemptxt.Text))
            totaltemptxt.Text = totaltemptxt.Text.Replace(",", String.Empty)
            totaltemptxt.Text = totaltemptxt.Text.Replace("-", "")
            '====Desimal Format

            If Val(totaltemptxt.Text) = 0 Then
            Else
                SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
                BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = "      " + AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value + "  [" + totaltemptxt.Text + "]"
                ' Column 4 keeps the sign, so 1234.5 stays 1234.5 and -40 stays -40, unlike the
                ' liability steps, which negate it.
                BalanceSheetAssetsDataGridView.CurrentRow.Cells(4).Value = Val(tempanstxtt.Text) + Val(tempans2.Text)

            End If


            '================================================='''''''''''''''''''=================================
            Dim counter4 As Integer = LedgerHeadTblDataGridView.RowCount + 1
            Dim convertDBL4 As Integer
            LedgerHeadTblBindingSource.MoveFirst()
            convertDBL4 = 1

            Do While convertDBL4 < Val(counter4)

                ' Line total of column 8 plus column 5 for the current ledger.
                lieblinetot.Text = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value) + Val(LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value)

                If Val(lieblinetot.Text) = "0" Then

                Else
                    SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
                    BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = "            " + LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    BalanceSheetAssetsDataGridView.CurrentRow.Cells(1).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                    BalanceSheetAssetsDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
                    ' Column 3 gets the line total as a number with its sign unchanged.
                    BalanceSheetAssetsDataGridView.CurrentRow.Cells(3).Value = Val(lieblinetot.Text)
                End If
                ' Advances to the next ledger in the group's view.
                LedgerHeadTblBindingSource.MoveNext()
                convertDBL4 += 1
            Loop

            '================================================='''''''''''''''''''=================================


            AccountGroupHeadBindingSource.MoveNext()
            convertDBL += 1

        Loop

        AccountGroupHeadBindingSource.MoveFirst()
        ' The group position is reset before the closing step, which uses no binding-source
        ' filters.
        BSProfit_Click(sender, e)


    End Sub


    ''' <summary>
    ''' Closing step: appends profit or loss, closing stock, a balancing difference and column-4
    ''' totals to both grids, then reveals the report. It reads bal2 and ClossingStockTxt; Val turns
    ''' empty text into 0.
    ''' </summary>
    Private Sub BSProfit_Click(sender As Object, e As EventArgs)

        ' These blank rows separate the section rows from the closing entries. Cells(0) is set to
        ' an empty string so each new row holds a value.
        SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = ""
        SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = ""

        Dim firstchr As String
        ' The sign of bal2 chooses the side. Text starting with "-" is a loss, so -350 puts "Net
        ' Loss C/O" of 350 on the assets side. Zero or a positive value, such as 350, puts "Net
        ' Profit C/O" of 350 on the liabilities side.
        Dim Runningvaluenametot As String = Val(bal2.Text)
        Dim Runningvaluenametot2 As String = Val(bal2.Text)
        firstchr = Microsoft.VisualBasic.Left(Runningvaluenametot, 1)
        If firstchr = "-" Then
            Runningvaluenametot2 = Replace(Runningvaluenametot2, "-", "")
            SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
            BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = "Net Loss C/O"
            BalanceSheetAssetsDataGridView.CurrentRow.Cells(4).Value = Val(Runningvaluenametot2)
        Else
            SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
            BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "Net Profit C/O"
            BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = Val(bal2.Text)
        End If

        SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = ""
        SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
        ' Closing stock always goes in column 4 on the assets side, after a blank spacer row.
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = "Clossing Stock"
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(4).Value = Val(ClossingStockTxt.Text)


        ' Sums column 4 of every assets row into BALTotalLiability, while the next loop sums
        ' liabilities column 4 into BALTotAsset. As the names stand, each box holds the other
        ' side's total.
        Dim sum As String = 0
        For i2 = 0 To BalanceSheetAssetsDataGridView.RowCount - 1 Step + 1
            sum += BalanceSheetAssetsDataGridView.Rows(i2).Cells(4).Value
        Next
        BALTotalLiability.Text = sum

        Dim sum2 As String = 0
        For i3 = 0 To BalanceSheetLiabilitiesDataGridView.RowCount - 1 Step + 1
            sum2 += BalanceSheetLiabilitiesDataGridView.Rows(i3).Cells(4).Value
        Next
        BALTotAsset.Text = sum2

        ' The difference is the assets sum minus the liabilities sum, rounded with the shared
        ' format and stripped of commas. Assets of 1200 against liabilities of 1000 give 200.
        BDTotal.Text = String.Format("{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}", Val(BALTotalLiability.Text) - Val(BALTotAsset.Text)).Replace(",", String.Empty)

        ' A zero difference adds no row. A negative one, such as assets 1000 against liabilities
        ' 1200 giving -200, adds a 200 entry on the assets side. A positive one adds the entry on
        ' the liabilities side. Either way, the column sums then match up to the rounding of
        ' BDTotal.
        If Val(BDTotal.Text) = 0 Then
        ElseIf Val(BDTotal.Text) < 0 Then
            SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
            BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = ""
            ' Stripping the minus makes the assets entry a positive amount.
            BDTotal.Text = BDTotal.Text.Replace("-", "")
            SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
            BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = "Difference in opening balance"
            BalanceSheetAssetsDataGridView.CurrentRow.Cells(4).Value = Val(BDTotal.Text)
        Else
            SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
            BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = ""
            SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
            BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = "Difference in opening balance"
            BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = Val(BDTotal.Text)
        End If

        ' Spacer rows on both sides before the grand totals.
        SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(0).Value = ""
        SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(0).Value = ""

        ' The grand total is summed before its own row is added, so it never counts itself. sum4
        ' includes the closing-stock, loss and difference rows.
        Dim sum4 As String = 0
        For i4 = 0 To BalanceSheetAssetsDataGridView.RowCount - 1 Step + 1
            sum4 += BalanceSheetAssetsDataGridView.Rows(i4).Cells(4).Value
        Next
        SelectNewRow(BalanceSheetAssetsDataGridView, BalanceSheetAssetsBindingSource.AddNew())
        BalanceSheetAssetsDataGridView.CurrentRow.Cells(4).Value = sum4

        ' Same for the liabilities side, which includes the profit and difference rows where they
        ' were added.
        Dim sum3 As String = 0
        For i3 = 0 To BalanceSheetLiabilitiesDataGridView.RowCount - 1 Step + 1
            sum3 += BalanceSheetLiabilitiesDataGridView.Rows(i3).Cells(4).Value
        Next
        SelectNewRow(BalanceSheetLiabilitiesDataGridView, BalanceSheetLiabilitiesBindingSource.AddNew())
        BalanceSheetLiabilitiesDataGridView.CurrentRow.Cells(4).Value = sum3

        ' Only the end of the chain reveals the report controls, hides PictureBox1 and restores
        ' the default cursor, so the report appears only after all four steps have run.
        ShowBttnn.Enabled = True
        HedderLabel.Visible = True
        CheckBox1.Visible = True
        TabControl1.Visible = True
        PictureBox1.Visible = False
        Me.Cursor = Cursors.Default

    End Sub

End Class
