' Fills RichTextBox1 with the text of a restaurant receipt that has a 10% VAT column, reading
' values from MdiMainFrm and MainTransaction2. The content is built top to bottom: shop header,
' voucher details, an item grid, totals, payment lines, an optional pay-by-QR block, and a footer.
' Two local helpers do the layout. One right-aligns an amount within a fixed character width, and
' the other wraps text and centres it with spaces. The layout relies on the monospaced Consolas
' font, so character counts map directly to columns. The box is cleared once and then only
' appended to, so the order of the blocks is the printed order. The QR image passes through the
' system clipboard.
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Text

Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole receipt on each call and does not print it. It needs
    ''' MainTransaction2.VoucherSettingTBLDataGridView to have a current row, since several header
    ''' and footer texts come from that row's cells.
    ''' </summary>
    Private Sub Restaurant_VAT_Tittle10Percentage()

        ' Returns leftText and rightText laid out in totalWidth characters, with the amount flush
        ' right. Null inputs are treated as empty strings.
        Dim makePaddedLine As Func(Of String, String, Integer, String) =
        Function(leftText, rightText, totalWidth)
            leftText = If(leftText, String.Empty)
            rightText = If(rightText, String.Empty)

            ' The amount cannot be wrapped, so an amount wider than the line throws. The exception
            ' leaves this method with RichTextBox1 only partly built.
            If rightText.Length > totalWidth Then
                Throw New InvalidOperationException("An amount is too long for this receipt layout: " & rightText)
            End If

            ' Needs at least one space between label and amount. For example, "Total" (5) and
            ' "12.500" (6) with width 34 gives 5+6+1=12<=34, so the result is "Total" padded to 28
            ' characters followed by the amount: exactly 34 characters.
            If leftText.Length + rightText.Length + 1 <= totalWidth Then
                Return leftText.PadRight(totalWidth - rightText.Length) & rightText
            End If

            ' When the pair does not fit, the label goes on its own line or lines and the amount
            ' follows on a separate right-aligned line. For example, a 30-character label and a
            ' 6-character amount at width 34 need 37 characters, so they are split.
            Dim sb As New System.Text.StringBuilder()

            ' Cuts an over-long label into chunks of exactly totalWidth. A label that is an exact
            ' multiple, for example 68 at width 34, leaves an empty remainder that is not emitted.
            While leftText.Length > totalWidth
                sb.AppendLine(leftText.Substring(0, totalWidth))
                leftText = leftText.Substring(totalWidth)
            End While

            If leftText.Length > 0 Then
                sb.AppendLine(leftText)
            End If

            sb.Append(rightText.PadLeft(totalWidth))
            Return sb.ToString()
        End Function

        ' Appends text as centred lines of at most columns characters. Centring is done by leading
        ' spaces on left-aligned text, so it depends on a fixed-width font and on the caller's
        ' column count matching the font size.
        Dim appendWrappedCenteredRichText As Action(Of String, Single, Integer) =
        Sub(text, fontSize, columns)
            ' Turns every newline form into a single LF and tabs into spaces, so the split below
            ' yields one entry per source line and tab widths do not disturb the column count.
            Dim normalizedText As String = (If(text, String.Empty)).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbTab, " ")
            Dim textLines() As String = normalizedText.Split(New Char() {ControlChars.Lf})
            Dim lineIndex As Integer = 0

            While lineIndex < textLines.Length
                Dim currentLine As String = textLines(lineIndex)
                Dim trimmedLine As String = currentLine.Trim()
                Dim wrappedLines As New List(Of String)()

                ' Breaks at the last space within the first columns+1 characters. If the only
                ' space is at index 0, or there is none, it cuts hard at columns.
                While trimmedLine.Length > columns
                    ' The search starts at index columns and looks backwards over indices 0 to
                    ' columns. A space exactly at index columns therefore still gives a full-width
                    ' line.
                    Dim breakPosition As Integer = trimmedLine.LastIndexOf(" "c, columns, columns + 1)
                    If breakPosition <= 0 Then breakPosition = columns
                    wrappedLines.Add(trimmedLine.Substring(0, breakPosition).TrimEnd())
                    trimmedLine = trimmedLine.Substring(breakPosition).TrimStart()
                End While

                ' The remainder, which may be empty for a blank source line, is always added, so
                ' blank lines in the input stay as blank receipt lines.
                wrappedLines.Add(trimmedLine)

                For Each wrappedLine As String In wrappedLines
                    ' For example, 42 columns and a 30-character line give (42-30)\2 = 6 leading
                    ' spaces. Max guards against a negative pad.
                    Dim leftPad As Integer = Math.Max(0, (columns - wrappedLine.Length) \ 2)
                    ' Remembers where this line starts so that the formatting below is applied to
                    ' exactly the text just appended.
                    Dim lineStart As Integer = RichTextBox1.TextLength
                    RichTextBox1.SelectionStart = lineStart
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.AppendText(New String(" "c, leftPad) & wrappedLine & System.Environment.NewLine)
                    ' Selects the appended line and forces left alignment with no indents, so the
                    ' space padding alone sets the visual centre.
                    RichTextBox1.Select(lineStart, RichTextBox1.TextLength - lineStart)
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                    RichTextBox1.SelectionIndent = 0
                    RichTextBox1.SelectionHangingIndent = 0
                    RichTextBox1.SelectionRightIndent = 0
                    ' The font is created for this assignment only and is disposed right after it
                    ' is set on the selection.
                    Using wrapFont As New Font("Consolas", fontSize, FontStyle.Regular)
                        RichTextBox1.SelectionFont = wrapFont
                    End Using
                    ' Moves the caret back to the end with an empty selection, so later appends
                    ' are not inserted over the formatted line.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                Next

                lineIndex += 1
            End While
        End Sub

        With RichTextBox1

            ' Clears first because every later step appends to the end.
            .Clear()

            ' Each block sets alignment and font on the empty selection at the end and then
            ' appends, so the appended text takes that formatting. Changing the order of a pair
            ' changes which text gets the style.
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & System.Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' The address can be long or multi-line, so it is wrapped to 42 columns at size 8
            ' instead of being appended directly.
            appendWrappedCenteredRichText(MdiMainFrm.ComAddressTextBox.Text, 8, 42)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("VAT No. : " & MdiMainFrm.ComTaxNoTextBox.Text & System.Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            ' A line holding one space in a tiny font acts as a small vertical gap. The same
            ' pattern recurs with sizes 5 and 2.
            .AppendText(" " & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-"c, 34) & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The voucher title text comes from column 53 of the current voucher setting row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Joins columns 55, 56 and 57 of the current voucher setting row around the voucher
            ' number, with no separator added between 56, the number and 57.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("User : " & MainTransaction2.UserLbL.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Waiter : " & MainTransaction2.EmployeeTxt.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Order Type : " & MainTransaction2.ordertypttxt.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Location : " & MainTransaction2.orderrefertxt.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Customer : " & MainTransaction2.PartyMain.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Mob : " & MainTransaction2.PartyMOB.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(MainTransaction2.PartyAddressTxt.Text & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)

            ' The VAT checkbox chooses between a 40-character detailed grid and a 36-character
            ' compact grid. The font size chosen here is not applied by this variable; each branch
            ' sets its own SelectionFont.
            Dim activeItemGridFontSize As Single = If(VATDetailsChk.Checked, 8.5F, 9.5F)
            ' All grid output goes through this appender, so each grid line takes the font set at
            ' the start of its branch.
            Dim appendVatActiveItemGrid As Action(Of String) =
                Sub(text)
                    RichTextBox1.AppendText(text)
                End Sub

            If VATDetailsChk.Checked = True Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 8.5, FontStyle.Regular)
                appendVatActiveItemGrid(New String("-"c, 40) & System.Environment.NewLine)

                ' The header widths 11+1+4+1+7+1+7+1+7 add up to 40, matching the 40-dash rules.
                appendVatActiveItemGrid(
                    "Item".PadRight(11) & " " &
                    "Qty".PadLeft(4) & " " &
                    "Rate".PadLeft(7) & " " &
                    "VAT 10%".PadLeft(7) & " " &
                    "Total".PadLeft(7) & System.Environment.NewLine)
                appendVatActiveItemGrid(New String("-"c, 40) & System.Environment.NewLine)

                For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' Item name, quantity, rate, VAT and total are read from columns 15, 28, 31,
                    ' 48 and 49 of each transaction row.
                    Dim ItemName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim QTYc As Decimal = 0
                    ' A value that does not parse leaves the quantity at 0, so it prints as
                    ' "0.00".
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value), QTYc)
                    Dim QTY As String = QTYc.ToString("0.00")


                    Dim RatepcsC As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(31).Value), RatepcsC)
                    Dim Ratepcs As String = RatepcsC.ToString("0.000")

                    Dim vatPercentage As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(48).Value), vatPercentage)
                    ' Prints column 48 to three decimals under the "VAT 10%" heading. It is shown
                    ' as read from the cell, not calculated here.
                    Dim vatPercentageText As String = vatPercentage.ToString("0.000")

                    ' Starts from the grid's formatted text and replaces it with a three-decimal
                    ' version only when the raw value parses as a Decimal.
                    Dim KGAMT As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).FormattedValue.ToString
                    Dim GrsAmtC As Decimal = 0
                    If Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).Value), GrsAmtC) = True Then
                        KGAMT = GrsAmtC.ToString("0.000")
                    End If


                    Dim text As String = ItemName
                    Dim lines As New List(Of String)()

                    ' Wraps the item name into pieces that fit the 11-character Item column.
                    While text.Length > 0
                        If text.Length > 11 Then
                            ' Looks for a space in indices 0 to 10, so a break at a space yields a
                            ' first piece of at most 10 characters. If none is found, or the space
                            ' is at 0, the break is a hard cut at 11.
                            Dim index As Integer = text.LastIndexOf(" "c, 10, 11)
                            If index <= 0 Then
                                index = 11 ' If no space found, break at 11 characters
                            End If

                            lines.Add(text.Substring(0, index))
                            text = text.Substring(index).TrimStart() ' Remove extra leading spaces
                        Else
                            lines.Add(text)
                            text = ""
                        End If
                    End While
                    ' An empty item name produces no pieces, so one empty piece is added to keep
                    ' lines(0) valid below.
                    If lines.Count = 0 Then lines.Add("")
                    ' A single grid row is used only when every value fits its column. For
                    ' example, a quantity of 10 formats as "10.00" (5 characters > 4) and switches
                    ' the item to the stacked layout. A rate up to 999.999 still fits 7.
                    If QTY.Length <= 4 AndAlso Ratepcs.Length <= 7 AndAlso vatPercentageText.Length <= 7 AndAlso KGAMT.Length <= 7 Then
                        appendVatActiveItemGrid(lines(0).PadRight(11) & " " & QTY.PadLeft(4) & " " & Ratepcs.PadLeft(7) & " " & vatPercentageText.PadLeft(7) & " " & KGAMT.PadLeft(7) & System.Environment.NewLine)
                        ' Further name pieces go on their own lines under the Item column, with
                        ' the numeric columns left blank.
                        For j As Integer = 1 To lines.Count - 1
                            appendVatActiveItemGrid(lines(j).PadRight(11) & System.Environment.NewLine)
                        Next
                    Else
                        ' Stacked layout: the full name pieces and then one labelled,
                        ' right-aligned line per value at the 40-character grid width.
                        For Each line As String In lines
                            appendVatActiveItemGrid(line & System.Environment.NewLine)
                        Next
                        appendVatActiveItemGrid(makePaddedLine("Qty", QTY, 40) & System.Environment.NewLine)
                        appendVatActiveItemGrid(makePaddedLine("Rate", Ratepcs, 40) & System.Environment.NewLine)
                        appendVatActiveItemGrid(makePaddedLine("VAT 10%", vatPercentageText, 40) & System.Environment.NewLine)
                        appendVatActiveItemGrid(makePaddedLine("Total", KGAMT, 40) & System.Environment.NewLine)
                    End If
                Next


                appendVatActiveItemGrid(New String("-"c, 40) & System.Environment.NewLine)
            Else
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 9.5, FontStyle.Regular)
                appendVatActiveItemGrid(New String("-"c, 36) & System.Environment.NewLine)

                ' The compact widths 2+1+16+1+5+1+10 add up to 36, matching the 36-dash rules.
                appendVatActiveItemGrid(
                    "S.".PadRight(2) & " " &
                    "Item".PadRight(16) & " " &
                    "Qty".PadLeft(5) & " " &
                    "Total".PadLeft(10) & System.Environment.NewLine)
                appendVatActiveItemGrid(New String("-"c, 36) & System.Environment.NewLine)

                For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' The compact grid reads serial number, name, quantity and total from columns
                    ' 14, 15, 28 and 45.
                    Dim SlNo As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value)
                    Dim ItemName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim QTYd As Decimal
                    Dim QTY As String
                    ' Converts the cell value to text with ToString instead of Convert.ToString as
                    ' the VAT branch does. An unparsable value leaves the quantity at 0.
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value.ToString, QTYd)
                    QTY = QTYd.ToString("0.00")
                    Dim KGAMT As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(45).FormattedValue.ToString
                    Dim GrsAmtC As Decimal = 0
                    If Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(45).Value), GrsAmtC) = True Then
                        KGAMT = GrsAmtC.ToString("0.000")
                    End If

                    Dim text As String = ItemName
                    Dim lines As New List(Of String)()

                    While text.Length > 0
                        If text.Length > 16 Then
                            ' Same wrapping as the VAT grid but for the 16-character column: the
                            ' search covers indices 0 to 15, with a hard cut at 16.
                            Dim index As Integer = text.LastIndexOf(" "c, 15, 16)
                            If index <= 0 Then
                                index = 16 ' If no space found, break at 16 characters
                            End If

                            lines.Add(text.Substring(0, index))
                            text = text.Substring(index).TrimStart() ' Remove extra leading spaces
                        Else
                            lines.Add(text)
                            text = ""
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' Falls back to the stacked layout when the serial number exceeds 2
                    ' characters, the quantity exceeds 5 (100 or more, for example "100.00"), or
                    ' the total exceeds 10.
                    If SlNo.Length <= 2 AndAlso QTY.Length <= 5 AndAlso KGAMT.Length <= 10 Then
                        appendVatActiveItemGrid(SlNo.PadRight(2) & " " & lines(0).PadRight(16) & " " & QTY.PadLeft(5) & " " & KGAMT.PadLeft(10) & System.Environment.NewLine)

                        For j As Integer = 1 To lines.Count - 1
                            ' Continuation pieces are indented 3 spaces so they line up under the
                            ' Item column, past "S." and its separator.
                            appendVatActiveItemGrid(New String(" "c, 3) & lines(j).PadRight(16) & System.Environment.NewLine)
                        Next
                    Else
                        appendVatActiveItemGrid(makePaddedLine("S.", SlNo, 36) & System.Environment.NewLine)
                        For Each line As String In lines
                            appendVatActiveItemGrid(line & System.Environment.NewLine)
                        Next
                        appendVatActiveItemGrid(makePaddedLine("Qty", QTY, 36) & System.Environment.NewLine)

                        appendVatActiveItemGrid(makePaddedLine("Total", KGAMT, 36) & System.Environment.NewLine)
                    End If
                Next
                appendVatActiveItemGrid(New String("-"c, 36) & System.Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)

            ' Totals use 34 characters at size 10, matching the 34-dash rules. The size-13 grand
            ' total uses 26 because its larger characters fit fewer to a line.
            Dim TotalMsgLineLength As Integer = 34
            Dim GrandMsgLineLength As Integer = 26

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Each totals line takes the field text as-is. An amount longer than 34 characters
            ' would throw from makePaddedLine.
            .AppendText(makePaddedLine("Total Excl VAT", MainTransaction2.TotalBillAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(makePaddedLine("Discount", MainTransaction2.PurBillDiscountTextBox.Text, TotalMsgLineLength) & System.Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(makePaddedLine("Taxable", MainTransaction2.TaxableTotalTXT.Text, TotalMsgLineLength) & System.Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(makePaddedLine("Total VAT 10%", MainTransaction2.TotalTaxTxt.Text, TotalMsgLineLength) & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol sits between two fixed dash runs, so the line length varies with
            ' the symbol's length.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(makePaddedLine("Total Incl VAT", MainTransaction2.BillAmountNet.Text, GrandMsgLineLength) & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-"c, 34) & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is wrapped and centred at 37 columns for size 9.
            appendWrappedCenteredRichText(MainTransaction2.InWords.Text, 9, 37)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)


            ' The payment blocks compare the mode text exactly. A mode other than Cash, Bank,
            ' Credit or Mixed prints no paid/change line and no account line.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & System.Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The cash account name is the label and the bill amount is right-aligned. A long
                ' account name drops the amount onto its own line.
                .AppendText(makePaddedLine(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, TotalMsgLineLength) & System.Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(makePaddedLine(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(makePaddedLine("Credit", MainTransaction2.MOPPartyBillAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
            End If

            ' Mixed payment always prints all three parts, cash, bank and credit, even when one of
            ' them is zero or blank.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(makePaddedLine(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(makePaddedLine(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(makePaddedLine("Credit", MainTransaction2.MixPartyAmt.Text, TotalMsgLineLength) & System.Environment.NewLine)
            End If

            ' The pay-by-QR block appears only when a bank transfer ID or IBAN text is set. The QR
            ' image is optional within it, but the ID text is always printed.
            If MdiMainFrm.BankTranferIDorIBANTextBox.Text <> "" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
                .AppendText(" " & System.Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText(New String("-"c, 34) & System.Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText("SCAN TO PAY" & System.Environment.NewLine)
                If MdiMainFrm.BankPaymetnQRPictureBox.Image IsNot Nothing Then

                    ' Redraws the stored QR image onto a 144x144 bitmap with bicubic smoothing, so
                    ' the receipt image has a fixed size whatever the source size.
                    Dim QRSize As Integer = 144
                    Dim bmpIdentityPhoto As New Bitmap(QRSize, QRSize)
                    Using g As Graphics = Graphics.FromImage(bmpIdentityPhoto)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, QRSize, QRSize)
                    End Using


                    ' Puts the caret at the end with an empty selection so the paste inserts the
                    ' image after the "SCAN TO PAY" line and does not replace text.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength ' Position at the end
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' The image is inserted by placing it on the clipboard and pasting it, which
                    ' replaces whatever the clipboard held before.
                    Clipboard.SetImage(bmpIdentityPhoto)
                    RichTextBox1.Paste()
                    ' The bitmap can be disposed once the paste has completed.
                    bmpIdentityPhoto.Dispose()
                    RichTextBox1.AppendText(System.Environment.NewLine)
                End If

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & System.Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(New String("-"c, 34) & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' The footer note comes from column 71 of the current voucher setting row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' These two short centred lines end the receipt.
            .AppendText("..." & System.Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & System.Environment.NewLine)

        End With

    End Sub

End Class
