' Builds a compact VAT receipt in RichTextBox1, drawing company details from MdiMainFrm and the
' current voucher's settings, line items, totals and payment fields from MainTransaction2. Every
' block sets the alignment and font at the end of the box and then appends text, so the formatting
' must always come before the AppendText it is meant for. VATDetailsChk chooses between two item
' layouts. In both, long descriptions wrap into fixed-width chunks, and PadRight/PadLeft line the
' columns up in monospaced Consolas. Totals and payment rows go through TwoCol with a fixed
' character width, and an optional bank QR image is pasted in through the clipboard.
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the box and rebuilds the whole receipt on each call. It reads
    ''' VoucherSettingTBLDataGridView.CurrentRow several times, so a settings row must be current;
    ''' if CurrentRow is Nothing, the first such read throws.
    ''' </summary>
    Private Sub Standard_VAT_Mini_1()
        With RichTextBox1
            .Clear()
            .SelectionAlignment = HorizontalAlignment.Center
            ' Alignment and font apply to the text appended next, because the caret sits at the
            ' end of the box after Clear and after each AppendText. That is why the two settings
            ' repeat before almost every append.
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            'Header part
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("VAT No. : " & MdiMainFrm.ComTaxNoTextBox.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            ' A single space in a 5-point font makes a small vertical gap, shorter than a blank
            ' 10-point line. The 2-point line further down works the same way but is tighter
            ' still.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' Column 53 of the selected voucher setting row supplies the heading, printed large
            ' and centred.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Column 55 gives the label. Columns 56 and 57 are joined directly around VcNoTxt with
            ' no separators, so they act as prefix and suffix. For example, "INV-" with "102" and
            ' "/A" prints "INV-102/A".
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Uses the pickers' displayed Text, so each picker's own format setting decides how
            ' the date and time look.
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            'Line Item in bill
            If VATDetailsChk.Checked = True Then
                'With VAT details
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)
                .AppendText("----------------------------------" & Environment.NewLine)
                ' One receipt entry is written for each grid row, starting from row 0.
                For i As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim Description As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim Rate As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value)
                    Dim RateDecimal As Decimal
                    ' If TryParse fails, RateDecimal stays 0, so a blank or non-numeric cell
                    ' prints as 0.00 instead of throwing. Parsing follows the current culture.
                    Decimal.TryParse(Rate, RateDecimal)
                    Dim RateStr As String = RateDecimal.ToString("0.00")
                    Dim TaxAmt As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(31).Value)
                    Dim TaxAmtDecimal As Decimal
                    Decimal.TryParse(TaxAmt, TaxAmtDecimal)
                    ' Column 31 is shown with three decimals, while column 28 above uses two.
                    Dim TaxAmtStr As String = TaxAmtDecimal.ToString("0.000")
                    Dim TaxPerc As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(27).Value)
                    Dim TaxPerceDecimal As Decimal
                    Decimal.TryParse(TaxPerc, TaxPerceDecimal)
                    ' The "0" format rounds to a whole number, so 15.00 becomes "15%". PadLeft(3)
                    ' below turns "5%" into " 5%".
                    Dim TaxPercStr As String = TaxPerceDecimal.ToString("0") & "%"
                    ' FormattedValue applies the grid column's own display format to column 49,
                    ' unlike the raw Value used for the other cells.
                    Dim Total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).FormattedValue.ToString()
                    Dim Item As String = Description
                    Dim splittedLines As New List(Of String)
                    'Spliting the line into 10 chars per separate line
                    While Item.Length > 0
                        If Item.Length > 10 Then
                            splittedLines.Add(Item.Substring(0, 10))
                            Item = Item.Substring(10)
                        Else
                            splittedLines.Add(Item)
                            Item = ""
                        End If
                    End While
                    ' An empty description produces no chunks, so adding one empty string keeps
                    ' Item(0) valid below.
                    If splittedLines.Count = 0 Then splittedLines.Add("")
                    Dim Row1 As String
                    Row1 = splittedLines.Item(0)
                    ' The widths add up to 35 characters (10+6+1+7+1+3+1+6). PadLeft never
                    ' truncates, so a value longer than its width pushes the later columns to the
                    ' right.
                    .AppendText(Row1.PadRight(10) & RateStr.PadLeft(6) & " " & TaxAmtStr.PadLeft(7) & " " & TaxPercStr.PadLeft(3) & " " & Total.PadLeft(6) & Environment.NewLine)
                    For ij As Integer = 1 To splittedLines.Count - 1
                        ' Continuation rows carry only the rest of the description, so the amounts
                        ' appear once per item.
                        .AppendText(splittedLines.Item(ij).PadRight(10) & Environment.NewLine)
                    Next
                Next
                .AppendText("----------------------------------" & Environment.NewLine)
            Else
                'Without VAT details
                .SelectionAlignment = HorizontalAlignment.Left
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
                For ik As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim SNo As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(ik).Cells(14).Value)
                    Dim Description As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(ik).Cells(15).Value)
                    Dim QtyDecimal As Decimal
                    ' Here ToString is called on the cell Value directly rather than through
                    ' Convert.ToString, so the cell must not be Nothing. An unparsable value still
                    ' becomes 0 and prints as 0.00.
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(ik).Cells(28).Value.ToString(), QtyDecimal)
                    Dim Qty As String = QtyDecimal.ToString("0.00")
                    ' This layout takes its total from column 45, while the VAT layout uses column
                    ' 49.
                    Dim Total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(ik).Cells(45).FormattedValue.ToString()
                    Dim splittedLines As New List(Of String)
                    'Spliting the line into 15 chars per separate line
                    While Description.Length > 0
                        If Description.Length > 15 Then
                            splittedLines.Add(Description.Substring(0, 15))
                            Description = Description.Substring(15)
                        Else
                            splittedLines.Add(Description)
                            Description = ""
                        End If
                    End While
                    If splittedLines.Count = 0 Then splittedLines.Add("")
                    Dim Row1 As String
                    Row1 = splittedLines.Item(0)
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The row is 2+2+15+6+2+9 = 36 characters. A serial number longer than two
                    ' characters shifts the rest of the row.
                    .AppendText(SNo.PadRight(2) & "  " & Row1.PadRight(15) & Qty.PadLeft(6) & "  " & Total.PadLeft(9) & Environment.NewLine)
                    For ij As Integer = 1 To splittedLines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' The four leading spaces match the serial column plus its two-space gap,
                        ' so continuation text lines up under the item column.
                        .AppendText("    " & splittedLines.Item(ij).PadRight(15) & Environment.NewLine)
                    Next
                Next
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
            End If
            'Bill related info
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            'Start of total
            Dim TwoColNo As Integer = 35     'Line width of two column rows
            ' The 25-character width goes with the 14-point bold grand total, where fewer
            ' characters fit on a line than at 10 points.
            Dim TwoColNoBig As Integer = 25      'Line width of two column rows in large font
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Total Excl VAT", MainTransaction2.TotalBillAmt.Text, TwoColNo) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, TwoColNo) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Taxable", MainTransaction2.TaxableTotalTXT.Text, TwoColNo) & Environment.NewLine)
            ' The non-taxable row prints only when NonTaxableValueInPrintChk is ticked; every
            ' other total row always prints.
            If NonTaxableValueInPrintChk.Checked = True Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Non Taxable", MainTransaction2.NonTaxableTxt.Text, TwoColNo) & Environment.NewLine)
            End If
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The label text is fixed; only the amount comes from TotalTaxTxt.
            .AppendText(TwoCol("Total VAT 10%", MainTransaction2.TotalTaxTxt.Text, TwoColNo) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The round-off amount is taken from Label69's displayed text.
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, TwoColNo) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' Puts the currency symbol from the company settings in the middle of a dashed divider
            ' above the grand total.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            .AppendText(TwoCol("Total Incl VAT", MainTransaction2.BillAmountNet.Text, TwoColNoBig) & Environment.NewLine)
            'End of total
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words comes already worded from MainTransaction2.InWords and is
            ' centred under the total.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            'Mode of payment detail
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)
            End If
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            ' Each payment mode is an exact string match on the combo text. Text other than Cash,
            ' Bank, Credit or Mixed prints no payment row.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, TwoColNo) & Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, TwoColNo) & Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, TwoColNo) & Environment.NewLine)
            End If
            ' Mixed payment prints three rows: cash account, bank account and the credit part.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, TwoColNo) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, TwoColNo) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, TwoColNo) & Environment.NewLine)
            End If
            'Bank transfer QR code and ID
            If MdiMainFrm.BankTranferIDorIBANTextBox.Text <> "" Then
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

                    ' The QR image is redrawn into a 144×144 bitmap with bicubic interpolation. A
                    ' non-square source is stretched to fit the square.
                    Dim newSize As Integer = 144
                    Dim resizedImage As New Bitmap(newSize, newSize)

                    Using g As Graphics = Graphics.FromImage(resizedImage)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, newSize, newSize)
                    End Using

                    'To add image on same row and same line of another text as well as to group properly after a text
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    Clipboard.SetImage(resizedImage)
                    RichTextBox1.Paste()
                    ' The resized bitmap is not used after Paste, so it is disposed here.
                    resizedImage.Dispose()
                    ' The newline makes the ID/IBAN text below start on its own line under the
                    ' image.
                    RichTextBox1.AppendText(Environment.NewLine)


                End If
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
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
            ' Column 71 of the voucher setting row supplies the footer text, printed left-aligned
            ' in 8 point.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The two centred lines of dots close the receipt after the footer.
            .AppendText("..." & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)
        End With
    End Sub

End Class
