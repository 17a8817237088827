' Builds a restaurant VAT receipt inside RichTextBox1 by appending formatted text. The values are
' read from controls on MainTransaction2 and MdiMainFrm, and the receipt layout settings come from
' the current row of MainTransaction2's voucher settings grid. The text runs from top to bottom:
' the company header, the bill details, one of two item tables, the totals, the amount in words,
' the payment lines, an optional QR payment block and a footer. The item table is chosen by
' VATDetailsChk, and the Non Taxable line by NonTaxableValueInPrintChk. Each piece of text gets
' its alignment and font set first, so it keeps that formatting when appended.
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole receipt on each call. The box is cleared first, so the output never grows
    ''' across calls. Every line is built with fixed-width padding in Consolas, a monospaced font,
    ''' so the columns line up as text. The method needs
    ''' MainTransaction2.VoucherSettingTBLDataGridView to have a CurrentRow, because the title, the
    ''' bill number parts and the footer are read from it.
    ''' </summary>
    Private Sub Restaurant_VAT_1()

        With RichTextBox1
            ' Clearing also resets the content, so the first SelectionAlignment and SelectionFont
            ' below apply from the very start of the document.
            .Clear()

            ' ================= COMPANY DETAILS =================

            .SelectionAlignment = HorizontalAlignment.Center
            ' The company name, address and VAT number come from the main MDI form's company
            ' fields and print centred in falling sizes. The 5-point line after them is only a
            ' small vertical gap.
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("VAT No. : " & MdiMainFrm.ComTaxNoTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' ================= BILL INFO =================

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The receipt title is taken from column 53 of the current voucher settings row and
            ' printed large and bold.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The bill number line joins column 55, then " : ", then column 56, VcNoTxt and column
            ' 57. This puts the voucher number between two text values taken from the settings
            ' row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("User : " & MainTransaction2.UserLbL.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Waiter : " & MainTransaction2.EmployeeTxt.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Order Type : " & MainTransaction2.ordertypttxt.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Location : " & MainTransaction2.orderrefertxt.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Customer : " & MainTransaction2.PartyMain.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Mob : " & MainTransaction2.PartyMOB.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText(MainTransaction2.PartyAddressTxt.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            ' ================= VAT TABLE HEADER =================

            Dim ExclVAT, IncVAT As Integer

            ' When checked, the table has a VAT column. When unchecked, it has a serial-number
            ' column instead. Both branches loop over every row of TransactionsTBLDataGridView.
            If (VATDetailsChk.Checked) Then

                .SelectionAlignment = HorizontalAlignment.Left
                ' No font is set inside the row loop below, so all rows of the table inherit this
                ' 10-point regular Consolas.
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)

                .AppendText("----------------------------------" & Environment.NewLine)


                ' ================= VAT TABLE ROWS =================

                For J = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1

                    ' A null cell becomes "". An empty name prints as one blank chunk.
                    Dim ItemName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(15).Value)

                    Dim Rate As Decimal = 0
                    ' Convert.ToString turns a null cell into an empty string. TryParse then fails
                    ' and leaves Rate at 0, so a bad or missing value prints as 0.00 and does not
                    ' throw. For example, 12.5 prints as 12.50.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(28).Value), Rate)
                    Dim RateStr As String = Rate.ToString("0.00")

                    Dim Qty As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(31).Value), Qty)
                    ' Quantity is shown with three decimals, so 2 prints as 2.000. VAT% is shown
                    ' with no decimals plus a percent sign, so 5 prints as 5%.
                    Dim QtyStr As String = Qty.ToString("0.000")
                    Dim VatPer As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(27).Value), VatPer)
                    Dim VatPerStr As String = VatPer.ToString("0") & "%"

                    ' The total is the grid's display text for column 49, not a parsed number, so
                    ' it keeps whatever format the grid column applies.
                    Dim Amount As String = MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(49).FormattedValue.ToString

                    ' Wrap item name if long
                    Dim remaining As String = ItemName
                    Dim lines As List(Of String) = New List(Of String)()

                    ' The name is cut into 10-character chunks. For example, "Chicken Biryani
                    ' Special" (23 characters) becomes "Chicken Bi", "ryani Spec" and "ial". Each
                    ' pass removes up to 10 characters, so the loop always ends.
                    While remaining.Length > 0
                        If remaining.Length > 10 Then
                            lines.Add(remaining.Substring(0, 10))
                            remaining = remaining.Substring(10)
                        Else
                            lines.Add(remaining)
                            remaining = ""
                        End If
                    End While
                    ' An empty name produces no chunks. Adding an empty one keeps lines(0) valid
                    ' for the first row line.
                    If lines.Count = 0 Then lines.Add("")

                    ' First line prints Rate + Qty + VAT + Total
                    .AppendText(
            lines(0).PadRight(10) &
            RateStr.PadLeft(6) & " " &
            QtyStr.PadLeft(7) & " " &
            VatPerStr.PadLeft(3) & " " &
            Amount.PadLeft(6) &
            Environment.NewLine
        )

                    ' Print remaining wrapped lines
                    For k = 1 To lines.Count - 1
                        ' Continuation lines carry only the next chunk of the name. The numeric
                        ' columns appear once, on the first line.
                        .AppendText(lines(k).PadRight(10) & Environment.NewLine)
                    Next
                Next

                .AppendText("----------------------------------" & Environment.NewLine)

                ' ================= TABLE BODY =================
            Else
                .SelectionAlignment = HorizontalAlignment.Left
                ' This branch prints the serial-number table. Its layout matches its own header,
                ' not the VAT header above.
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("S.  Item               Qty     Total" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                For J = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1

                    ' The serial number comes from column 14 and is padded to 2 characters. A
                    ' three-digit serial widens its row by one character.
                    Dim SN As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(14).Value)
                    Dim ItemName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(15).Value)
                    Dim Rate As Decimal = 0
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(28).Value.ToString(), Rate)
                    Dim RateStr As String = Rate.ToString("0.00")

                    ' This branch takes the total from column 45, unlike the VAT table, which uses
                    ' column 49.
                    Dim Amount = MainTransaction2.TransactionsTBLDataGridView.Rows(J).Cells(45).FormattedValue.ToString

                    ' Wrap item name if long
                    Dim remaining As String = ItemName
                    Dim lines As List(Of String) = New List(Of String)()

                    ' This wrap uses 15-character chunks. For example, "Chicken Biryani Special"
                    ' becomes "Chicken Biryani" and " Special", and the second chunk keeps its
                    ' leading space.
                    While remaining.Length > 0
                        If remaining.Length > 15 Then
                            lines.Add(remaining.Substring(0, 15))
                            remaining = remaining.Substring(15)
                        Else
                            lines.Add(remaining)
                            remaining = ""
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")

                    ' First line with Rate, Amount
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The row layout is SN (2), two spaces, name (15), rate (6), two spaces, total
                    ' (9), for 36 characters when nothing overflows.
                    .AppendText(
    SN.PadRight(2) & "  " &
    lines(0).PadRight(15) &
    RateStr.PadLeft(6) & "  " &
    Amount.PadLeft(9) &
    Environment.NewLine
)

                    ' Remaining wrapped lines
                    For k = 1 To lines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' The four-space indent equals the serial width of 2 plus its 2-space gap,
                        ' so wrapped name text lines up under the item column.
                        .AppendText("    " & lines(k).PadRight(15) & Environment.NewLine)
                    Next

                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' ================= TOTAL SECTION =================

            ' COMMON ALIGNMENT SETTINGS
            ExclVAT = 35    ' Right align value width
            ' The value widths passed to TwoCol are 35 for the 10-point lines and 25 for the
            ' 14-point grand total. Since 35 × 10 ÷ 14 = 25, both widths cover about the same
            ' printed width, as long as the larger glyphs scale in proportion.
            IncVAT = 25

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Total Excl VAT",
                   MainTransaction2.TotalBillAmt.Text, ExclVAT) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount",
                   MainTransaction2.PurBillDiscountTextBox.Text, ExclVAT) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Taxable",
                   MainTransaction2.TaxableTotalTXT.Text, ExclVAT) & Environment.NewLine)
            ' The Non Taxable line appears only when its checkbox is ticked. The other total lines
            ' are always printed.
            If (NonTaxableValueInPrintChk.Checked) Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Non Taxable",
                   MainTransaction2.NonTaxableTxt.Text, ExclVAT) & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The label text is fixed. The figure is whatever TotalTaxTxt shows, so it is not
            ' worked out here from the item rows.
            .AppendText(TwoCol("Total VAT 10%",
                   MainTransaction2.TotalTaxTxt.Text, ExclVAT) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The round-off amount is read from Label69 on the transaction form.
            .AppendText(TwoCol("Round Off",
                   MainTransaction2.Label69.Text, ExclVAT) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol from the company settings sits in the middle of this divider,
            ' just above the grand total.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The grand total prints in 14-point bold and uses the narrower width of 25.
            .AppendText(TwoCol("Total Incl VAT",
                   MainTransaction2.BillAmountNet.Text, IncVAT) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)


            ' ================= IN WORDS =================

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is copied as shown on the transaction form. Nothing here
            ' converts or checks it against the total.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' ================= PAY MODE =================

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                ' The mode tests compare the combo text exactly with "Cash", "Bank", "Credit" and
                ' "Mixed". Any other text prints no payment lines, but the spacer below is still
                ' printed. For cash, the paid and change amounts appear here, centred.
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' For cash, a second line gives the chosen cash account with the bill amount,
                ' aligned like the totals.
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, ExclVAT) & Environment.NewLine)

            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' For a bank payment, one line shows the selected bank and its amount.
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, ExclVAT) & Environment.NewLine)

            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' A credit sale prints a single "Credit" line with the party's bill amount.
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, ExclVAT) & Environment.NewLine)
            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' A mixed payment always prints three lines: the cash part, the bank part and the
                ' credit part. A part with a zero amount is still printed.
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, ExclVAT) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, ExclVAT) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, ExclVAT) & Environment.NewLine)
            End If

            ' ================= BANK SECTION =================

            If MdiMainFrm.BankTranferIDorIBANTextBox.Text <> "" Then

                ' The payment block is printed only when the company has bank transfer or IBAN
                ' text. The QR image inside it is added only if a picture is also loaded.
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
                .AppendText(" " & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText("SCAN TO PAY" & Environment.NewLine)


                If Not MdiMainFrm.BankPaymetnQRPictureBox.Image Is Nothing Then


                    ' Enlarge image before copy

                    Dim size As Integer = 144

                    ' The QR picture is redrawn onto a new 144×144 bitmap with bicubic smoothing,
                    ' so any source size prints at one fixed size.
                    Dim bigImage As New Bitmap(size, size)
                    Using g As Graphics = Graphics.FromImage(bigImage)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image,
                            0, 0, size, size)
                    End Using

                    ' Paste image
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    ' The caret is moved to the end with an empty selection. This makes Paste
                    ' insert the image after the existing text instead of replacing any selected
                    ' text.
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

                    ' The image reaches the box through the system clipboard, so whatever the
                    ' clipboard held before is replaced by this bitmap.
                    Clipboard.SetImage(bigImage)
                    RichTextBox1.Paste()
                    bigImage.Dispose()
                    ' The line break after the pasted image makes the IBAN text start on its own
                    ' line below the QR code.
                    RichTextBox1.AppendText(Environment.NewLine)

                End If

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The transfer ID or IBAN text is printed under the QR code, or directly under the
                ' heading when no image is loaded.
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & Environment.NewLine)

            End If
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' This divider is printed whether or not the bank block was shown, so it always closes
            ' the payment area.
            .AppendText("----------------------------------" & Environment.NewLine)

            ' ================= TERMS & CONDITIONS =================

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' The footer text comes from column 71 of the current voucher settings row and prints
            ' in 8-point type.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The last two short lines are centred in 10-point type and end the receipt text. The
            ' method only fills RichTextBox1 and does not print it.
            .AppendText("..." & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)

        End With
    End Sub

End Class
