' Builds a printable till receipt inside RichTextBox1 by reading the live values shown on
' MainTransaction2 (voucher settings row, item grid, totals and payment fields) and on MdiMainFrm
' (company details and bank QR image). Three local helpers shape the text: line right-aligns an
' amount against a label, appendCenteredWrapped word-wraps and centres free text with spaces, and
' appendPaddedLine appends one item-table row in the table font. VATDetailsChk picks between a
' 40-column table with rate and VAT columns and a 36-column table with serial number, item,
' quantity and total. The sections run top to bottom: header, items, totals, payment lines,
' optional bank QR, then footer. The method needs a current row in VoucherSettingTBLDataGridView
' and filled transaction controls, because it reads them with no checks.
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each section pairs a character width with a Consolas size so that width times point size
    ''' stays near 340 (34×10, 40×8.5, 36×9.5, 42×8, 26×13), which keeps every block about the same
    ''' printed width.
    ''' </summary>
    Private Sub Restaurant_VAT_Mini_Tittle10Percentage()
        ' Configure a fixed-width RichTextBox to resemble the preferred thermal receipt layout.
        Dim line As Func(Of String, String, Integer, String) =
                   Function(leftText As String, rightText As String, totalWidth As Integer) As String
                       ' Null label or amount is treated as empty, so a missing value gives a
                       ' label with blank padding instead of an exception.
                       leftText = If(leftText, String.Empty)
                       rightText = If(rightText, String.Empty)

                       ' An amount wider than the line cannot be wrapped, so the whole receipt
                       ' build stops here and the box is left half filled.
                       If rightText.Length > totalWidth Then
                           Throw New InvalidOperationException("An amount is too long for this receipt layout: " & rightText)
                       End If

                       ' The +1 keeps at least one space between label and amount. For example,
                       ' line("Taxable", "12.500", 34) gives 7+6+1=14 ≤ 34, so the label is padded
                       ' to 28 and the amount ends at column 34.
                       If leftText.Length + rightText.Length + 1 <= totalWidth Then
                           Return leftText.PadRight(totalWidth - rightText.Length) & rightText
                       End If

                       Dim result As New System.Text.StringBuilder()
                       Dim remainingText As String = leftText
                       ' The label is hard-cut every totalWidth characters, with no word breaking.
                       ' A 40-character label at width 34 becomes one line of 34 and one of 6,
                       ' then the amount follows on its own line.
                       Do While remainingText.Length > totalWidth
                           result.AppendLine(remainingText.Substring(0, totalWidth))
                           remainingText = remainingText.Substring(totalWidth)
                       Loop

                       If remainingText.Length > 0 Then result.AppendLine(remainingText)
                       ' In the fallback layout the amount always takes a full line of its own,
                       ' right-aligned to totalWidth.
                       result.Append(rightText.PadLeft(totalWidth))
                       Return result.ToString()
                   End Function

        ' Writes text centred with leading spaces instead of paragraph alignment, so a monospaced
        ' line is placed the same way whatever alignment the surrounding paragraph has.
        Dim appendCenteredWrapped As Action(Of String, Single, Integer) =
            Sub(text As String, fontSize As Single, columns As Integer)
                ' CRLF, lone CR and tabs are normalised first so the split below sees only LF
                ' breaks and tabs take one column each.
                Dim normalizedText = If(text, String.Empty).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbTab, " ")
                Dim logicalLines = normalizedText.Split({vbLf}, StringSplitOptions.None)

                For Each logicalLine In logicalLines
                    ' Each logical line is trimmed, so an empty or all-blank line still produces
                    ' one empty visual line, which keeps the blank lines of the source text.
                    Dim remainingText = logicalLine.Trim()
                    Dim visualLines As New List(Of String)()

                    Do While remainingText.Length > columns
                        ' Searches backwards over indices 0 to columns, so a space sitting exactly
                        ' at the column limit still counts as a break point.
                        Dim wordBreakIndex = remainingText.LastIndexOf(" "c, columns, columns + 1)
                        ' With no usable space (or one only at index 0) the text is hard-cut at
                        ' the column count.
                        If wordBreakIndex <= 0 Then wordBreakIndex = columns
                        visualLines.Add(remainingText.Substring(0, wordBreakIndex).TrimEnd())
                        remainingText = remainingText.Substring(wordBreakIndex).TrimStart()
                    Loop
                    visualLines.Add(remainingText)

                    For Each visualLine In visualLines
                        ' Centring uses integer division. A 30-character line in 42 columns gets
                        ' (42−30)\2 = 6 leading spaces, and an over-long line gets 0.
                        Dim leftPadding = Math.Max(0, (columns - visualLine.Length) \ 2)
                        Dim lineStart = RichTextBox1.TextLength
                        RichTextBox1.SelectionStart = lineStart
                        RichTextBox1.SelectionLength = 0
                        RichTextBox1.AppendText(New String(" "c, leftPadding) & visualLine & Environment.NewLine)

                        ' Selects just the text that was appended and forces left alignment with
                        ' no indents, so the space padding alone decides the position.
                        RichTextBox1.Select(lineStart, RichTextBox1.TextLength - lineStart)
                        RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                        RichTextBox1.SelectionIndent = 0
                        RichTextBox1.SelectionHangingIndent = 0
                        RichTextBox1.SelectionRightIndent = 0
                        ' Reapplies the font to the appended range using the fontSize argument, so
                        ' the caller's earlier SelectionFont does not decide the size of these
                        ' lines.
                        Using normalFont As New Font("Consolas", fontSize, FontStyle.Regular)
                            RichTextBox1.SelectionFont = normalFont
                        End Using
                        ' Moves the caret back to the end with an empty selection so the next
                        ' append does not land inside, or replace, the formatted range.
                        RichTextBox1.SelectionStart = RichTextBox1.TextLength
                        RichTextBox1.SelectionLength = 0
                    Next
                Next
            End Sub

        ' Clear empties the box first, so each call builds a complete receipt from nothing. Each
        ' section then sets alignment and font at the empty caret so that the next AppendText
        ' takes them on.
        With RichTextBox1
            '' ===== Business Header =====
            .Clear()
            .SelectionAlignment = HorizontalAlignment.Center
            ' Company name in 13-point bold, centred by paragraph alignment rather than by
            ' padding.
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)

            ' ===== Business Address =====
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' The address is wrapped at 42 columns, which matches the 8-point size set just above
            ' it.
            appendCenteredWrapped(MdiMainFrm.ComAddressTextBox.Text, 8, 42)

            ' ===== Business VAT Number =====
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("VAT No. : " & MdiMainFrm.ComTaxNoTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            ' A single space in a 5-point font acts as a small vertical gap. The 2-point one
            ' further down gives an even smaller gap.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            ' ===== Horizontal Separator =====
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-", 34) & Environment.NewLine)

            ' ===== Document Type =====
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The document title comes from cell 53 of the selected voucher-settings row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The number line joins a label from cell 55 with the voucher number from VcNoTxt,
            ' placed between the texts of cells 56 and 57.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)

            ' ===== Date and Time =====
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)

            ' ===== Cashier and POS Register =====
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Waiter : " & MainTransaction2.EmployeeTxt.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Order Type : " & MainTransaction2.ordertypttxt.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Location : " & MainTransaction2.orderrefertxt.Text & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' ===== Items Table =====
            ' Header Section
            Dim itemFontSize As Single = If(VATDetailsChk.Checked, 8.5F, 9.5F)
            ' Every item-table line goes through this helper so it gets itemFontSize whatever font
            ' the caret held before.
            Dim appendPaddedLine = New Action(Of String)(
                Sub(lineText)
                    RichTextBox1.AppendText(lineText)
                    ' Selects backwards by the length of the string just appended and applies the
                    ' table font to that range only.
                    RichTextBox1.Select(RichTextBox1.TextLength - lineText.Length, lineText.Length)
                    RichTextBox1.SelectionFont = New Font("Consolas", itemFontSize, FontStyle.Regular)
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                End Sub)

            ' Checked gives the five-column layout: Item 11, Qty 4, Rate 7, VAT 10% 7, Total 7,
            ' plus four single spaces, for 40 columns in all.
            If VATDetailsChk.Checked = True Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 8.5, FontStyle.Regular)

                appendPaddedLine(New String("-", 40) & Environment.NewLine)

                ' Items Table
                appendPaddedLine(
                    "Item".PadRight(11) & " " &
                    "Qty".PadLeft(4) & " " &
                    "Rate".PadLeft(7) & " " &
                    "VAT 10%".PadLeft(7) & " " &
                    "Total".PadLeft(7) & Environment.NewLine
                )

                appendPaddedLine(New String("-", 40) & Environment.NewLine)


                ' Walks every row of the transactions grid in display order and prints one block
                ' per row.
                For i2 As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1


                    ' The cell 15 text is the one wrapped into the Item column below.
                    Dim qtyy As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(15).Value)
                    Dim priceexvat As String

                    Dim temppriceexvat As Decimal
                    temppriceexvat = 0
                    ' A failed parse leaves 0, so a blank or non-numeric cell prints as 0.00 (or
                    ' 0.000 in the fields below) and does not stop the receipt.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(28).Value), temppriceexvat)
                    priceexvat = temppriceexvat.ToString("0.00")

                    Dim pricInvat As String
                    Dim temppricInvat As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(31).Value), temppricInvat)
                    pricInvat = temppricInvat.ToString("0.000")

                    Dim taxamt As String
                    Dim temptaxamt As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(48).Value), temptaxamt)
                    taxamt = temptaxamt.ToString("0.000")

                    Dim amtinvat As String
                    amtinvat = MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(49).FormattedValue.ToString()
                    Dim temptotals As Decimal = 0
                    ' The formatted cell text is kept only when the raw value does not parse as a
                    ' decimal. Otherwise the value is reformatted to three decimals.
                    If Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(49).Value), temptotals) Then
                        amtinvat = temptotals.ToString("0.000")
                    End If

                    ' Splits the item text into pieces of at most 11 characters, breaking at the
                    ' last space inside the first 11 when there is one.
                    Dim pText As String = qtyy
                    Dim visualLines As New List(Of String)

                    Do While pText.Length > 0
                        ' Find the last space in the first "max" characters
                        If pText.Length > 11 Then
                            ' Checks indices 0 to 10. The space itself is dropped from both
                            ' pieces, since the head is cut before it and the tail is trimmed.
                            Dim wordBreakIndex As Integer = pText.LastIndexOf(" "c, 10, 11) ' Look in first 11 chars

                            ' If no space found in limit, just hard-break at 11
                            If wordBreakIndex <= 0 Then wordBreakIndex = 11

                            visualLines.Add(pText.Substring(0, wordBreakIndex))
                            pText = pText.Substring(wordBreakIndex).TrimStart()
                        Else
                            visualLines.Add(pText)
                            pText = ""
                        End If
                    Loop
                    ' An empty item text still yields one entry, so visualLines(0) below always
                    ' exists.
                    If visualLines.Count = 0 Then visualLines.Add("")

                    ' First row of the item: Item, Qty, Rate, VAT 10%, Total
                    If priceexvat.Length <= 4 AndAlso pricInvat.Length <= 7 AndAlso taxamt.Length <= 7 AndAlso Not amtinvat.Length > 7 Then
                        appendPaddedLine(
                            visualLines(0).PadRight(11) & " " &
                            priceexvat.PadLeft(4) & " " &
                            pricInvat.PadLeft(7) & " " &
                            taxamt.PadLeft(7) & " " &
                            amtinvat.PadLeft(7) &
                            Environment.NewLine
                        )
                        ' Further item-name pieces go on their own lines, starting at column 0
                        ' under the Item heading.
                        For iRx_ As Integer = 1 To visualLines.Count - 1
                            appendPaddedLine(visualLines(iRx_).PadRight(11) & Environment.NewLine)
                        Next
                    Else
                        For Each rotateRow_ In visualLines
                            appendPaddedLine(rotateRow_ & Environment.NewLine)
                        Next

                        ' line throws if an amount is longer than 40 characters, which ends the
                        ' whole receipt build.
                        appendPaddedLine(line("Qty", priceexvat, 40) & Environment.NewLine)

                        appendPaddedLine(line("Rate", pricInvat, 40) & Environment.NewLine)

                        appendPaddedLine(line("VAT 10%", taxamt, 40) & Environment.NewLine)

                        appendPaddedLine(line("Total", amtinvat, 40) & Environment.NewLine)
                    End If

                Next
                appendPaddedLine(New String("-", 40) & Environment.NewLine)

            Else
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 9.5, FontStyle.Regular)

                ' Unchecked gives four columns: S. 2, Item 16, Qty 5, Total 10, plus three spaces,
                ' for 36 columns.
                appendPaddedLine(New String("-", 36) & Environment.NewLine)

                appendPaddedLine(
                    "S.".PadRight(2) & " " &
                    "Item".PadRight(16) & " " &
                    "Qty".PadLeft(5) & " " &
                    "Total".PadLeft(10) & Environment.NewLine
                )

                appendPaddedLine(New String("-", 36) & Environment.NewLine)


                ' Same per-row walk as the VAT table, but reading cell 14 for the serial number
                ' and cell 45 for the row total.
                For i2 As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim rbNo As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(14).Value)

                    Dim pText As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(15).Value)
                    Dim quantity As String
                    Dim tempqty As Decimal = 0
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(28).Value.ToString(), tempqty)
                    ' Quantity is printed with two decimals, so values of 100 and above ("100.00")
                    ' exceed the 5-character column and use the stacked layout.
                    quantity = tempqty.ToString("0.00")

                    Dim netAmt As String
                    ' As with the VAT table, the formatted text is a fallback used only when cell
                    ' 45 does not parse as a decimal.
                    netAmt = MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(45).FormattedValue.ToString()
                    Dim tempTotal As Decimal = 0
                    If Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i2).Cells(45).Value), tempTotal) Then
                        netAmt = tempTotal.ToString("0.000")
                    End If

                    Dim visualLines As New List(Of String)

                    Do While pText.Length > 0
                        ' Find the last space in the first "max" characters
                        If pText.Length > 16 Then
                            ' Same wrapping as the VAT table, with a 16-character limit that
                            ' searches indices 0 to 15.
                            Dim wordBreakIndex As Integer = pText.LastIndexOf(" "c, 15, 16) ' Look in first 16 chars

                            ' If no space found in limit, just hard-break at 16
                            If wordBreakIndex <= 0 Then wordBreakIndex = 16

                            visualLines.Add(pText.Substring(0, wordBreakIndex))
                            pText = pText.Substring(wordBreakIndex).TrimStart()
                        Else
                            visualLines.Add(pText)
                            pText = ""
                        End If
                    Loop
                    ' Guarantees at least one item piece even when the item text is empty.
                    If visualLines.Count = 0 Then visualLines.Add("")

                    .SelectionAlignment = HorizontalAlignment.Left

                    ' First row of the item: S.No., Item, Qty, Total

                    If rbNo.Length <= 2 AndAlso quantity.Length <= 5 AndAlso Not netAmt.Length > 10 Then
                        appendPaddedLine(
                                rbNo.PadRight(2) & " " &
                                visualLines(0).PadRight(16) & " " &
                                quantity.PadLeft(5) & " " &
                                netAmt.PadLeft(10) &
                                Environment.NewLine
                                )
                        For iiR_ As Integer = 1 To visualLines.Count - 1
                            ' Continuation pieces are indented 3 spaces, the width of the S.
                            ' column plus its separator, so they line up under the item name.
                            appendPaddedLine(New String(" "c, 3) & visualLines(iiR_).PadRight(16) & Environment.NewLine)
                        Next
                    Else
                        ' The serial number goes first in the stacked layout, so it stays above
                        ' the item name it belongs to.
                        appendPaddedLine(line("S.", rbNo, 36) & Environment.NewLine)

                        For Each rotateRow_ In visualLines
                            appendPaddedLine(rotateRow_ & Environment.NewLine)
                        Next

                        appendPaddedLine(line("Qty", quantity, 36) & Environment.NewLine)

                        appendPaddedLine(line("Total", netAmt, 36) & Environment.NewLine)
                    End If
                Next

                appendPaddedLine(New String("-", 36) & Environment.NewLine)

            End If


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            ' ===== VAT Summary =====

            Dim lines As Integer = 34
            ' At 13 points only about 26 characters fit the width that 34 characters take at 10
            ' points (34×10/13 ≈ 26), so the larger total line uses 26.
            Dim lines2 As Integer = 26
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The summary lines print the form's text boxes as they are shown, without
            ' reformatting them here.
            .AppendText(line("Total Excl VAT", MainTransaction2.TotalBillAmt.Text, lines) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(line("Discount", MainTransaction2.PurBillDiscountTextBox.Text, lines) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(line("Taxable", MainTransaction2.TaxableTotalTXT.Text, lines) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(line("Total VAT 10%", MainTransaction2.TotalTaxTxt.Text, lines) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol is framed by 13 dashes and 2 spaces on each side, so the line is
            ' 30 characters plus the symbol's length.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            ' Total Incl VAT wider than 26 characters in all wraps the label above a right-aligned
            ' amount.
            .AppendText(line("Total Incl VAT", MainTransaction2.BillAmountNet.Text, lines2) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-", 34) & Environment.NewLine)

            ' ===== Amount in Words =====
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is wrapped at 37 columns to match its 9-point font.
            appendCenteredWrapped(MainTransaction2.InWords.Text, 9, 37)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' The payment-mode checks are exact, case-sensitive text matches. A mode other than
            ' the four listed prints no payment lines.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                ' Paid and Change appear only for cash, centred on one line and taken straight
                ' from the payment text boxes.
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The cash account name is used as the label and the bill amount as the
                ' right-aligned figure.
                .AppendText(line(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, lines) & Environment.NewLine)
            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(line(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, lines) & Environment.NewLine)
            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(line("Credit", MainTransaction2.MOPPartyBillAmt.Text, lines) & Environment.NewLine)
            End If

            ' Mixed payment prints three lines, cash, bank and credit, each with its own label and
            ' amount.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(line(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, lines) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(line(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, lines) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(line("Credit", MainTransaction2.MixPartyAmt.Text, lines) & Environment.NewLine)
            End If

            'Bank id under the VAT Summary 
            If MdiMainFrm.BankTranferIDorIBANTextBox.Text <> "" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
                .AppendText(" " & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText(New String("-", 34) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText("SCAN TO PAY" & Environment.NewLine)

                'QR Code for bank payments
                If Not MdiMainFrm.BankPaymetnQRPictureBox.Image Is Nothing Then
                    ' The QR image is redrawn into a 144×144 bitmap (288/2) with bicubic
                    ' interpolation before it is inserted.
                    Dim receiptQrWidth As Integer = CInt(288 / 2)
                    Dim rcptQrBmp As New Bitmap(receiptQrWidth, receiptQrWidth)

                    Using g221 = Graphics.FromImage(rcptQrBmp)
                        g221.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g221.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, receiptQrWidth, receiptQrWidth)
                    End Using

                    ' Clipboard paste at center
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' The image goes in by putting it on the clipboard and pasting it at the
                    ' centred caret, which replaces whatever the clipboard held before.
                    Clipboard.SetImage(rcptQrBmp)
                    RichTextBox1.Paste()
                    rcptQrBmp.Dispose()
                    RichTextBox1.AppendText(Environment.NewLine)
                End If

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The bank transfer ID or IBAN text is printed under the QR, and it is also what
                ' turns this whole section on when it is not empty.
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-", 34) & Environment.NewLine)

            ' ===== Terms and Conditions (Footer) =====
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' Terms text from cell 71 of the voucher-settings row, left-aligned in 8 points.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The two short dot lines close the receipt in 10-point centred text.
            .AppendText("..." & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)

        End With

    End Sub

End Class
