' Builds a till-style sale receipt in RichTextBox1 by reading whatever the MainTransaction2 and
' MdiMainFrm forms show at call time and appending one formatted line after another. The header
' comes from the company fields and the current row of the voucher setting grid. VATDetailsChk
' then picks one of two item tables built from the transaction grid. Totals lines go through
' TwoCol, and the text of the payment-mode combo decides which payment lines follow. An optional
' scan-to-pay block and a footer from the setting grid finish the receipt, so both grids and the
' text boxes must be filled before this runs.
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    Private Sub Standard_Without_VAT_1()
        With RichTextBox1
            ' Each call rebuilds the receipt from an empty box, so calling it again after the sale
            ' changes replaces the old text instead of adding to it.
            .Clear()
            'Company Name
            .SelectionAlignment = HorizontalAlignment.Center
            ' Every block follows the same pattern. Alignment and font are set on the empty
            ' selection at the end of the text, and they apply to the text appended right after,
            ' so changing one block's style leaves its neighbours alone.
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)
            'Company Address1
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            ' A single space in a tiny font makes a small vertical gap rather than a full blank
            ' line; the 2pt line further down makes an even thinner one.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' This reads the voucher setting grid's CurrentRow, which must exist; the same row
            ' also feeds the document-number line below and the footer.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The row's first value is printed, then " : ", then VcNoTxt placed between two more
            ' setting columns with no spaces added, so any spacing has to be stored in those
            ' columns.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("User : " & MainTransaction2.UserLbL.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText("Sales Man : " & MainTransaction2.EmployeeTxt.Text & Environment.NewLine)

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

            ' When checked, the table shows a VAT% column and wraps descriptions at 10 characters;
            ' otherwise it shows a serial number and wraps at 15.
            If VATDetailsChk.Checked = True Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)

                .AppendText("----------------------------------" & Environment.NewLine)
                ' One receipt row, plus wrapped lines, per grid row, including any row the grid
                ' shows that holds no data yet.
                For i As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim desc As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim price As Decimal = 0
                    ' Decimal.TryParse leaves the value at 0 when a cell doesn't parse or is
                    ' empty, so bad cells print as 0.00 rather than stopping the print.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value), price)
                    Dim pricetxt As String = price.ToString("0.00")
                    Dim qty As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(31).Value), qty)
                    Dim qtytxt As String = qty.ToString("0.000")
                    Dim tax As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(27).Value), tax)
                    ' The percentage is rounded to a whole number by the "0" format, for example 5
                    ' gives "5%", which PadLeft(3) makes " 5%".
                    Dim taxtxt As String = tax.ToString("0") & "%"
                    ' FormattedValue carries the grid column's own display format, so the total
                    ' appears exactly as the grid shows it, not re-formatted here.
                    Dim Total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).FormattedValue.ToString()

                    ' The description is cut into 10-character pieces, for example 23 characters
                    ' give pieces of 10, 10 and 3. An empty description gives one blank piece.
                    Dim remainingDesc As String = desc
                    Dim descLines As New List(Of String)()

                    While remainingDesc.Length > 0
                        If remainingDesc.Length > 10 Then
                            descLines.Add(remainingDesc.Substring(0, 10))
                            remainingDesc = remainingDesc.Substring(10)
                        Else
                            descLines.Add(remainingDesc)
                            remainingDesc = ""
                        End If
                    End While
                    If descLines.Count = 0 Then descLines.Add("")

                    ' Print the first line with description, price, and Total
                    .AppendText(descLines(0).PadRight(10) & pricetxt.PadLeft(6) & " " & qtytxt.PadLeft(7) & " " & taxtxt.PadLeft(3) & " " & Total.PadLeft(6) & Environment.NewLine)

                    ' Print wrapped lines for the description
                    For install As Integer = 1 To descLines.Count - 1
                        ' Continuation lines hold only the next description piece; the number
                        ' columns stay blank for them.
                        .AppendText(descLines(install).PadRight(10) & Environment.NewLine)
                    Next

                Next
                .AppendText("----------------------------------" & Environment.NewLine)

            Else

                ' Only the settings on the next two lines matter, because nothing is appended in
                ' between.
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

                ' This table reads the description from the same column as the VAT layout but
                ' takes the line total from a different column.
                For i As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim sno As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value)
                    Dim desc As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim price As Decimal = 0
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value.ToString, price)
                    Dim pricetxt As String = price.ToString("0.00")
                    Dim Total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(45).FormattedValue.ToString()

                    Dim descLines As New List(Of String)()

                    ' The same wrapping is done here on desc itself in 15-character pieces: for
                    ' example, 32 characters give 15, 15 and 2. An empty value still gives one
                    ' blank piece, through the check below.
                    While desc.Length > 0
                        If desc.Length > 15 Then
                            descLines.Add(desc.Substring(0, 15))
                            desc = desc.Substring(15)
                        Else
                            descLines.Add(desc)
                            desc = ""
                        End If
                    End While
                    If descLines.Count = 0 Then descLines.Add("")

                    ' Print the first line with description, price, and Total
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The widths come to 36 characters (2+2+15+6+2+9). A serial number longer than
                    ' two characters shifts the whole line.
                    .AppendText(sno.PadRight(2) & "  " & descLines(0).PadRight(15) & pricetxt.PadLeft(6) & "  " & Total.PadLeft(9) & Environment.NewLine)

                    ' Print wrapped lines for the description
                    For install As Integer = 1 To descLines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' The four leading spaces match the serial column plus its two-space gap,
                        ' so wrapped text lines up under the item text.
                        .AppendText("    " & descLines(install).PadRight(15) & Environment.NewLine)
                    Next

                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

            End If


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' The 10pt summary lines get width 35, while the 14pt Net Total line gets the smaller
            ' width 25. At that size each character is wider, so fewer fit across the same paper.
            Dim valueWidth = 35
            Dim valueWidts = 25

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Grand Total, Discount and Round Off are copied as the text already on the
            ' transaction form; nothing is recalculated here.
            .AppendText(TwoCol("Grand Total", MainTransaction2.TotalBillAmt.Text, valueWidth) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, valueWidth) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, valueWidth) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The separator puts the text of ComSymbolTextBox between two dashed runs.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            .AppendText(TwoCol("Net Total", MainTransaction2.BillAmountNet.Text, valueWidts) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount-in-words text is printed centred as shown on the form, with no wrapping
            ' of its own.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            'Change Calculation
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  " & "Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)

            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            'MODE OF PAYMENT
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' In Cash mode the chosen cash account name is the label and the bill amount is
                ' the value, under the paid/change line above.
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, valueWidth) & Environment.NewLine)

            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, valueWidth) & Environment.NewLine)


            End If

            ' Credit prints the fixed label "Credit" instead of an account name, because no
            ' account combo is read for this mode.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, valueWidth) & Environment.NewLine)

            End If

            ' Mixed mode always prints all three parts, cash, bank and credit, even when one of
            ' their amounts is zero or empty.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, valueWidth) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, valueWidth) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, valueWidth) & Environment.NewLine)

            End If

            ' The scan-to-pay block appears only when the transfer text is non-empty. The picture
            ' inside it is added only when the PictureBox also holds an image, so the text can
            ' print alone.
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
                ' Add an image

                Dim After = MdiMainFrm.BankPaymetnQRPictureBox.Image
                If After IsNot Nothing Then
                    Dim targetSize As Integer = 144
                    ' The QR picture is redrawn onto a 144 by 144 bitmap, so a non-square source
                    ' is stretched to a square.
                    Dim resizedimage As New Bitmap(targetSize, targetSize)
                    Using g As Graphics = Graphics.FromImage(resizedimage)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, targetSize, targetSize)
                    End Using

                    ' Copy the resized image to the clipboard
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' RichTextBox has no direct image-append call used here, so the image goes in
                    ' through the clipboard. This replaces whatever the user had copied before.
                    Clipboard.SetImage(resizedimage)
                    ' Paste the image from the clipboard into the RichTextBox
                    RichTextBox1.Paste()
                    ' The bitmap can be disposed once Paste has returned, since the box now holds
                    ' its own copy of the image.
                    resizedimage.Dispose()
                    ' The new line ends the image's paragraph so that the transfer text below
                    ' starts on its own line.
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
            ' The footer text comes from the voucher setting row, printed left-aligned at 8pt.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The last two short lines close the receipt with visible text after the footer.
            .AppendText("..." & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)

        End With
    End Sub

End Class
