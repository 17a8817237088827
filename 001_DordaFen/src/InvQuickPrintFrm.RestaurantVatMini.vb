' Builds a narrow, monospaced sales receipt inside RichTextBox1 by appending formatted text lines
' one after another. Company name, address, tax number, currency symbol and transfer details come
' from MdiMainFrm; the voucher title, number, date, waiter, order details, item rows, totals and
' payment split are read from controls and grids on MainTransaction2. Two checkboxes on this form
' pick the item table layout and whether a non-taxable total appears. A scan-to-pay block, with an
' optional QR image, is added when MdiMainFrm holds transfer text. Alignment and font are set
' before each append, so the order of those calls decides how each line looks.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports System.Math
Imports IDAutomation.Windows.Forms.LinearBarcode
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports System.Runtime.InteropServices

Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole receipt on each call, appending in top-to-bottom print order.
    ''' VoucherSettingTBLDataGridView.CurrentRow is read several times, so that grid must have a
    ''' current row or the first such read throws. All grid cells are read by fixed column index, so
    ''' moving a column in either grid changes what prints in that slot.
    ''' </summary>
    Private Sub Restaurant_VAT_Mini_1()
        With RichTextBox1
            ' Clearing first leaves the caret at the end of an empty box, so each following
            ' SelectionAlignment and SelectionFont applies to the text appended right after it.
            .Clear()
            .SelectionAlignment = HorizontalAlignment.Center
            ' Each block sets alignment and font just before its AppendText; if the order were
            ' swapped, the text would take the previous block's style.
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("VAT No. : " & MdiMainFrm.ComTaxNoTextBox.Text & Environment.NewLine)
            '------For Both -------
            .SelectionAlignment = HorizontalAlignment.Center
            ' A single space in a tiny 5 point font makes a small vertical gap rather than a full
            ' blank line; the same trick recurs below with 5 and 2 point fonts.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ''Transaction title
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The receipt title is the raw value of column 53 in the current voucher setting row,
            ' printed in 14 point bold.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ''to print
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Date and time are the display text of the two pickers, so their format follows
            ' however those controls are configured.
            .AppendText("Date : " & MainTransaction2.DatePicMain.Text & " - " & MainTransaction2.TimePicMain.Text & Environment.NewLine)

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

            ' ---------- LINE ----------
            If VATDetailsChk.Checked = True Then
                ' With VATDetailsChk ticked, the item table shows rate and VAT percent per row and
                ' wraps descriptions at 10 characters; the Else branch prints a serial number
                ' instead and wraps at 15.
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)
                .AppendText("----------------------------------" & Environment.NewLine)
                For i As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' An empty description prints as one blank line.
                    Dim Des As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim cv As Decimal = 0
                    ' Convert.ToString turns a Nothing cell into an empty string, TryParse then
                    ' fails and leaves cv at 0, so a blank or non-numeric quantity prints as 0.00
                    ' instead of throwing.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value), cv) ' Qty
                    Dim QYD As String = cv.ToString("0.00")
                    Dim dw As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(31).Value), dw) ' Rate
                    ' Rate keeps three decimals, so 12.5 prints as 12.500, while quantity keeps
                    ' two.
                    Dim RE As String = dw.ToString("0.000")

                    Dim el As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(27).Value), el) ' VAT%
                    ' The VAT percent is rounded to a whole number before the % sign is added: 5
                    ' gives "5%" and 12.4 gives "12%".
                    Dim Vat As String = el.ToString("0") & "%"

                    ' The total is the cell's FormattedValue from column 49, so it prints in
                    ' whatever format that grid column applies rather than a pattern fixed here.
                    Dim Tot As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).FormattedValue.ToString

                    Dim remainingDes As String = Des ' full text buffer
                    Dim lines As New List(Of String)

                    ' Loop until whole text is turned into lines of max 10 chars
                    While remainingDes.Length > 0
                        ' Example: "Chicken Biryani" (15 chars) becomes "Chicken Bi" and "ryani";
                        ' the first chunk goes on the item row, the second on its own line below.
                        If remainingDes.Length > 10 Then
                            lines.Add(remainingDes.Substring(0, 10)) ' take first 10 chars
                            remainingDes = remainingDes.Substring(10)   ' remove those 10 chars
                        Else
                            lines.Add(remainingDes) ' remaining text <= 10 → add as last line
                            remainingDes = ""       ' finished
                        End If
                    End While
                    ' Only an empty description leaves the list empty; the blank entry lets
                    ' lines(0) be read below without an index error.
                    If lines.Count = 0 Then lines.Add("")
                    ' ---------- Then print the row ----------
                    .AppendText(lines(0).PadRight(10) &
                     QYD.PadLeft(6) & " " &
                     RE.PadLeft(7) & " " &
                     Vat.PadLeft(3) & " " &
                     Tot.PadLeft(6) &
                     Environment.NewLine)
                    ' Continuation lines carry only the next description chunk; quantity, rate,
                    ' VAT and total appear once, on the first line. That first line pads its
                    ' fields to 10, 6, 7, 3 and 6 characters with single spaces between, 35 in
                    ' all; PadLeft never truncates, so a longer rate or total pushes the row
                    ' wider.
                    For j As Integer = 1 To lines.Count - 1
                        .AppendText(lines(j).PadRight(10) & Environment.NewLine)
                    Next

                Next
                .AppendText("----------------------------------" & Environment.NewLine)

            Else
                ' The plain layout drops rate and VAT and adds the serial value from column 14.
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)

                ' ---------- LINE ----------

                '----Detail

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                ' ----------- HEADER ------------
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("S.  Item               Qty     Total" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)


                For i As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' The serial is padded to 2 characters, so a three-digit serial shifts the
                    ' rest of that row one place right.
                    Dim Sl As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value)
                    Dim Des As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value)
                    Dim QY As Decimal
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value.ToString(), QY)
                    ' Quantity shows two decimals; an unparsable value leaves QY at 0 and prints
                    ' 0.00.
                    Dim QYD As String = QY.ToString("0.00")
                    ' This layout takes the total's FormattedValue from column 45, not column 49
                    ' as in the VAT layout.
                    Dim Tot As String = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(45).FormattedValue.ToString
                    Dim remainingDes As String = Des ' full text buffer
                    Dim lines As New List(Of String)
                    ' Loop until whole text is turned into lines of max 15 chars
                    While remainingDes.Length > 0
                        ' Same chunking as the VAT layout but 15 wide: "Grilled Chicken Salad" (21
                        ' chars) becomes "Grilled Chicken" and " Salad", keeping the leading space
                        ' of the second chunk.
                        If remainingDes.Length > 15 Then
                            lines.Add(remainingDes.Substring(0, 15)) ' take first 15 chars
                            remainingDes = remainingDes.Substring(15)   ' remove those 15 chars
                        Else
                            lines.Add(remainingDes) ' remaining text <= 15 → add as last line
                            remainingDes = ""       ' finished
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")

                    .SelectionAlignment = HorizontalAlignment.Left
                    '' ---------- Then print the row ----------
                    .AppendText(Sl.PadRight(2) & "  " & lines(0).PadRight(15) &
                 QYD.PadLeft(6) & "  " &
                 Tot.PadLeft(9) &
                 Environment.NewLine)

                    ' Continuation lines are indented four spaces, matching the 2-character serial
                    ' plus two spaces, so wrapped text lines up under the item column.
                    For j As Integer = 1 To lines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        .AppendText("    " & lines(j).PadRight(15) & Environment.NewLine)
                    Next
                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            '---------------Totals---(New Format)
            Dim ItemP As Integer = 35
            ' ItemP (35) is passed as TwoCol's width argument for the regular total and payment
            ' lines; Right (25) is passed only for the 14 point "Total Incl VAT" line.
            Dim Right As Integer = 25
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Each total takes its amount from the displayed text of a MainTransaction2 control,
            ' so values print exactly as shown on screen, with nothing recalculated here.
            .AppendText(TwoCol("Total Excl VAT", MainTransaction2.TotalBillAmt.Text, ItemP) & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, ItemP) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Taxable", MainTransaction2.TaxableTotalTXT.Text, ItemP) & Environment.NewLine)


            ' The non-taxable line is printed only when NonTaxableValueInPrintChk is ticked; the
            ' other total lines always print.
            If NonTaxableValueInPrintChk.Checked = True Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Non Taxable", MainTransaction2.NonTaxableTxt.Text, ItemP) & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The "10%" in this label is fixed text and does not come from the rows' VAT column,
            ' so it stays the same whatever rates the items carry.
            .AppendText(TwoCol("Total VAT 10%", MainTransaction2.TotalTaxTxt.Text, ItemP) & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The round-off amount is read from the text of Label69.
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, ItemP) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol is placed between dashes by literal spacing, not by alignment,
            ' since this line is left aligned.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            ' The grand total is the only 14 point bold total line.
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ''to print
            .AppendText(TwoCol("Total Incl VAT", MainTransaction2.BillAmountNet.Text, Right) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            ''In Words
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is taken as displayed in InWords and centred in 9 point.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            '' to print Pay
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                ' Paid and change print only when the payment mode text equals "Cash". The mode
                ' box is compared against the literal strings Cash, Bank, Credit and Mixed, and
                ' any other text prints no payment breakdown.
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)
            End If
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' Cash mode also adds a second line pairing the selected cash account name with the
            ' bill amount.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, ItemP) & Environment.NewLine)
            End If
            ' Bank mode pairs the selected bank name with the bank amount.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, ItemP) & Environment.NewLine)
            End If

            ' Credit mode prints the party bill amount under the fixed label "Credit".
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, ItemP) & Environment.NewLine)
            End If
            ' Mixed mode prints all three parts, cash, bank and credit, even when one of them is
            ' zero or empty, because no amount is checked first.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, ItemP) & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, ItemP) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, ItemP) & Environment.NewLine)
            End If
            ' The scan-to-pay block is added only when MdiMainFrm holds transfer ID or IBAN text;
            ' the QR image inside it is optional, and the transfer text at the end prints either
            ' way.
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
                    ' The QR is redrawn into a new 144 by 144 pixel bitmap with bicubic
                    ' interpolation, so any source size is scaled to that square, and a non-square
                    ' source is stretched.
                    Dim size As Integer = 144 ' small QR
                    Dim resized As New Bitmap(size, size)
                    Using g As Graphics = Graphics.FromImage(resized)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, size, size)
                    End Using
                    ' Moving the caret to the end with an empty selection makes Paste insert the
                    ' image after the text built so far instead of replacing a selection.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' The image reaches the RichTextBox through the clipboard: SetImage replaces
                    ' whatever the user had copied, and Paste inserts it at the caret. The bitmap
                    ' is disposed only after Paste has run.
                    Clipboard.SetImage(resized)
                    RichTextBox1.Paste()
                    resized.Dispose()
                    ' The newline after the image starts the transfer text on its own line.
                    RichTextBox1.AppendText(Environment.NewLine)

                End If
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The transfer ID or IBAN text prints centred beneath the image, or directly under
                ' the heading when no image is set.
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & Environment.NewLine)

            End If
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)

            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ''---------------- FOOTER ---------------
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' Footer text is the value of column 71 in the current voucher setting row, printed
            ' left aligned in 8 point.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)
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
