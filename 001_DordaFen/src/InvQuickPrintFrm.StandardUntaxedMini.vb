' Builds a compact receipt without tax totals in RichTextBox1 by clearing it and appending one
' block after another, each block first setting alignment and font so the new text takes that
' style. Company details come from MdiMainFrm, while voucher labels, item rows, totals and payment
' details are read from controls and grids on MainTransaction2, so that form must already be
' filled in and its voucher-setting grid must have a current row. VATDetailsChk picks one of two
' item layouts, and the payment-mode combo picks which payment rows appear. A non-empty bank
' transfer text turns on a scan-to-pay block with a scaled QR image.
Partial Public Class InvQuickPrintFrm
    Inherits Form

    'Standard_Without_VAT_Mini
    Private Sub Standard_Without_VAT_Mini_1()
        ' AppendText adds text at the end, and the SelectionAlignment and SelectionFont set just
        ' before it style that newly added text, which is why each block sets both again right
        ' before appending.
        With RichTextBox1

            ' Clearing first means a repeated call rebuilds the receipt from scratch instead of
            ' adding a second copy below the first.
            .Clear()

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            ' Spacer lines like this print a single space in a 5-point font, giving a small
            ' vertical gap; the 2-point one further down gives a thinner gap.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' Reads CurrentRow of VoucherSettingTBLDataGridView, so that grid needs a current row
            ' when this runs; cell 53 supplies the large centred heading.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells.Item(53).Value & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The voucher number line joins cell 55 as the caption, then cell 56, the number in
            ' VcNoTxt and cell 57 directly with no spaces between them, so any separators have to
            ' be part of those cell values.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells.Item(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells.Item(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells.Item(57).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Date and time are taken as the two pickers display them, so their format follows the
            ' pickers' own settings.
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' Checked selects the layout with rate, quantity and VAT percentage per item;
            ' unchecked selects the layout with a short leading column and a wider name.
            If VATDetailsChk.Checked Then

                ' ===== Column header 01 =====
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)
                .AppendText("----------------------------------" & Environment.NewLine)

                ' Runs over every grid row index from 0 to RowCount - 1; an empty grid prints only
                ' the column header and the closing rule.
                For Counter As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1

                    ' ItemID here holds cell 15, the same cell the other layout prints as the item
                    ' name; Convert.ToString turns a Nothing value into an empty string, so the
                    ' wrapping below still works.
                    Dim ItemID As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(15).Value)

                    Dim Rate As Decimal = 0
                    ' TryParse leaves Rate at 0 when the cell text does not parse under the
                    ' current culture, so an odd value prints as 0.00 instead of raising an error.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(28).Value), Rate) ' Rate
                    Dim RateFormatted As String = Rate.ToString("0.00")

                    Dim Qty As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(31).Value), Qty) ' Qty
                    Dim QtyFormatted As String = Qty.ToString("0.000")

                    Dim VatRateD As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(27).Value), VatRateD) 'Vat Rate
                    ' The VAT rate is rounded to a whole number before the percent sign, so 5.00
                    ' becomes "5%"; the column pad of 3 turns that into " 5%", while "15%" fills
                    ' it exactly.
                    Dim VatRatePer As String = VatRateD.ToString("0") & "%"

                    ' FormattedValue is used so the total appears as the grid column formats it,
                    ' rather than being reformatted here like the rate and quantity.
                    Dim TotPrice As String = MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(49).FormattedValue.ToString 'TotalPrice


                    ' ===== Description wrap =====
                    Dim desc As String = ItemID
                    Dim descLines As New List(Of String)

                    ' Splits the description into 10-character pieces: a 23-character text gives
                    ' pieces of 10, 10 and 3 characters; the first piece goes on the item line and
                    ' the rest follow on lines of their own.
                    While desc.Length > 0
                        If desc.Length > 10 Then
                            descLines.Add(desc.Substring(0, 10))
                            desc = desc.Substring(10)
                        Else
                            descLines.Add(desc)
                            desc = ""
                        End If
                    End While
                    ' An empty description skips the loop entirely, so one empty piece is added to
                    ' keep descLines(0) valid for the item line.
                    If descLines.Count = 0 Then descLines.Add("")

                    ' Field widths add up to 35 characters (10 + 6 + 1 + 7 + 1 + 3 + 1 + 6).
                    ' PadLeft and PadRight only add spaces, so a longer value is not cut and
                    ' pushes later columns right. Example: rate 12.5 and quantity 2 become "
                    ' 12.50" and "  2.000".
                    .AppendText(
    descLines(0).PadRight(10) &
    RateFormatted.PadLeft(6) & " " &
    QtyFormatted.PadLeft(7) & " " &
    VatRatePer.PadLeft(3) & " " &
    TotPrice.PadLeft(6) &
    Environment.NewLine
)

                    ' Continuation lines carry only the remaining description pieces, with the
                    ' numeric columns left blank.
                    For i = 1 To descLines.Count - 1
                        .AppendText(
        descLines(i).PadRight(10) &
        Environment.NewLine
    )
                    Next

                Next

                ' ===== Column header 01 close =====
                .AppendText("----------------------------------" & Environment.NewLine)


            Else
                ' ===== Header 01 =====

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)

                ' === POS Thermal Invoice Rich TextBox ===

                ' ===== Header =====
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("S.  Item               Qty     Total" & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                For Counter As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1

                    ' In this layout cell 14 fills the short leading column and cell 15 is the
                    ' name that gets wrapped.
                    Dim ItemID As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(14).Value)
                    Dim ItemName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(15).Value)

                    Dim Rate As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(28).Value), Rate)
                    Dim RateFormatted As String = Rate.ToString("0.00")



                    ' This layout reads the total from cell 45, not cell 49 as the VAT layout
                    ' does.
                    Dim TotPrice As String = MainTransaction2.TransactionsTBLDataGridView.Rows(Counter).Cells(45).FormattedValue.ToString 'TotalPrice

                    Dim nameLines As New List(Of String)
                    ' Same wrapping as the VAT layout but in 15-character pieces: a 32-character
                    ' name gives pieces of 15, 15 and 2.
                    While ItemName.Length > 0
                        If ItemName.Length > 15 Then
                            nameLines.Add(ItemName.Substring(0, 15))
                            ItemName = ItemName.Substring(15)
                        Else
                            nameLines.Add(ItemName)
                            ItemName = ""
                        End If
                    End While
                    ' Guarantees nameLines(0) exists when the name is empty.
                    If nameLines.Count = 0 Then nameLines.Add("")
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The row is 2 + 2 + 15 + 6 + 2 + 9 = 34 characters wide when no value
                    ' overflows its field.
                    .AppendText(ItemID.PadRight(2) & "  " & nameLines(0).PadRight(15) & RateFormatted.PadLeft(6) & "  " & TotPrice.PadLeft(9) & Environment.NewLine)

                    For i = 1 To nameLines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left

                        ' Four spaces stand in for the 2-character first column and its two-space
                        ' gap, so wrapped name pieces line up under the first piece.
                        .AppendText("    " & nameLines(i).PadRight(15) & Environment.NewLine)
                    Next

                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

            End If
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' ===== Column Sizes =====
            Dim TwoColLabelW As Integer = 35
            ' Widths handed to TwoCol: 35 for the 10-point summary and payment rows, and 25 for
            ' the 14-point Net Total row, whose larger characters take more room on the line.
            Dim NetTotColW As Integer = 25


            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The summary values are copied as text from MainTransaction2's labels and boxes, so
            ' they print exactly as shown there, with no recalculation here.
            .AppendText(TwoCol("Grand Total", MainTransaction2.TotalBillAmt.Text, TwoColLabelW) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, TwoColLabelW) & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, TwoColLabelW) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol from MdiMainFrm sits in the middle of this rule, just above the
            ' net total.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            .AppendText(TwoCol("Net Total", MainTransaction2.BillAmountNet.Text, NetTotColW) & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is taken ready-made from InWords and centred in a 9-point font.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            ' The comparisons with "Cash", "Bank", "Credit" and "Mixed" are exact and
            ' case-sensitive, so any other combo text prints no payment rows; the Paid and Change
            ' line appears only for cash.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' Cash is checked a second time so its account row comes after the spacer, below the
            ' Paid and Change line.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, TwoColLabelW) & Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, TwoColLabelW) & Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, TwoColLabelW) & Environment.NewLine)
            End If


            ' Mixed payment prints all three parts (cash account, bank account and credit) with no
            ' check for a zero amount in any of them.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, TwoColLabelW) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, TwoColLabelW) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, TwoColLabelW) & Environment.NewLine)
            End If


            ' The scan-to-pay block is added only when the bank transfer text is not empty; that
            ' text is still printed even if no QR image is set.
            If MdiMainFrm.BankTranferIDorIBANTextBox.Text = "" Then
            Else
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
                .AppendText(" " & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText("SCAN TO PAY" & Environment.NewLine)


                If MdiMainFrm.BankPaymetnQRPictureBox.Image IsNot Nothing Then
                    ' The QR image is redrawn into a new 144 by 144 bitmap with bicubic
                    ' interpolation whatever its original size, so the printed code always has
                    ' that size.
                    Dim qrSize As Integer = 144 ' final pixel size

                    Dim scaledQR As New Bitmap(qrSize, qrSize)

                    ' === DRAW THE IMAGE WITH HIGH QUALITY ===
                    Using g As Graphics = Graphics.FromImage(scaledQR)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, qrSize, qrSize) 'for qr code
                    End Using

                    ' === INSERT THE IMAGE AT THE END OF THE RICHTEXTBOX ===
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    ' Paste inserts at the caret, so the caret is first put at the end of the text
                    ' with nothing selected and centred; the scaled bitmap reaches the document
                    ' through the clipboard and Paste.
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

                    ' Set image into the clipboard:
                    Clipboard.SetImage(scaledQR)

                    ' Paste image at cursor location:
                    RichTextBox1.Paste()
                    scaledQR.Dispose()
                    ' A line break after the image keeps the bank transfer text below it on a line
                    ' of its own.
                    RichTextBox1.AppendText(Environment.NewLine)
                End If

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The bank transfer text is printed centred in bold under the QR code, or under
                ' the heading when there is no image.
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & Environment.NewLine)

            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' Cell 71 of the current voucher-setting row gives the footer text, printed
            ' left-aligned in 8-point type.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells.Item(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' Two short centred lines close the receipt after the footer.
            .AppendText("..." & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)

        End With

    End Sub

End Class
