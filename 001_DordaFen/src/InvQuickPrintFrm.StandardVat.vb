' Builds a sales receipt as formatted text in RichTextBox1, using company fields from MdiMainFrm
' and the current sale on MainTransaction2. Standard_VAT_1 clears the box and then appends
' sections from top to bottom: the company header, voucher details, an item table, totals, payment
' lines, an optional scan-to-pay block and a footer. VATDetailsChk picks one of two item-table
' layouts, and NonTaxableValueInPrintChk decides whether a non-taxable line is added. Every block
' sets alignment and font before its AppendText call, so the appended text takes that formatting.
' The method reads the other forms and writes nothing back to them.
Imports System.Drawing.Printing
Imports QRCoder
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    'QUICK PRINT-----------------------------

    Private Sub Standard_VAT_1()
        With RichTextBox1
            ' Clearing first makes each call rebuild the whole receipt, so calling the method
            ' twice does not double the content.
            .Clear()
            'COMPANY DETAILS
            .SelectionAlignment = HorizontalAlignment.Center
            ' Consolas is monospaced, so the PadLeft and PadRight column widths used further down
            ' line up on screen and on paper.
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
            ' The 5-point blank lines used throughout add a small vertical gap without the height
            ' of a full 10-point line.
            .AppendText(" " & Environment.NewLine)

            'VOUCHR DETALS
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' VoucherSettingTBLDataGridView must have a current row before this method runs,
            ' because cells 53, 55, 56, 57 and 71 are read from it without a check.
            .AppendText((MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine))

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The text of cell 56 sits directly before the voucher number and cell 57 directly
            ' after it, with no separators added, so any spacing has to be inside those cells.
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

            ' When checked, the table shows rate, quantity and VAT percentage per item; otherwise
            ' a shorter layout shows a serial number, the item and a total.
            If VATDetailsChk.Checked = True Then '-------------------------------------ITEMS

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)

                .AppendText("----------------------------------" & Environment.NewLine)

                For x As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' Convert.ToString turns a Nothing cell into an empty string, and a failed
                    ' Decimal.TryParse leaves its variable at 0, so a blank or non-numeric cell
                    ' prints as 0.00, 0.000 or 0% instead of raising an error.
                    Dim N As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(15).Value)
                    Dim XB As Decimal = 0D
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(28).Value), XB)
                    ' Values are formatted to a fixed precision: a cell value of 12.5 prints as
                    ' "12.50", a quantity of 2 as "2.000", and a VAT of 5 as "5%".
                    Dim Rat As String = XB.ToString("0.00")
                    Dim Q As Decimal = 0D
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(31).Value), Q)
                    Dim F As String = Q.ToString("0.000")
                    Dim u As Decimal = 0D
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(27).Value), u)
                    Dim TX As String = u.ToString("0") & "%"
                    ' The total uses the grid's FormattedValue, so it keeps whatever format the
                    ' grid column applies instead of being reformatted here.
                    Dim TOT As String = MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(49).FormattedValue.ToString()
                    Dim itemDes As String = N
                    Const maxLineLength As Integer = 10 ' Maximum length for each line

                    ' Split the item description into lines of 10 characters each
                    Dim lines As New List(Of String)()
                    ' A row with an empty description gets one blank line, so lines(0) below
                    ' always exists. For example, "Chocolate Bar 200g" (18 chars) becomes
                    ' "Chocolate " and "Bar 200g", and the second piece goes on its own line.
                    While itemDes.Length > 0
                        If itemDes.Length > maxLineLength Then
                            lines.Add(itemDes.Substring(0, maxLineLength))
                            itemDes = itemDes.Substring(maxLineLength)
                        Else
                            lines.Add(itemDes)
                            itemDes = ""
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")

                    ' Append the first line with other information
                    .AppendText(lines(0).PadRight(10) & Rat.PadLeft(6) & " " & F.PadLeft(7) & " " & TX.PadLeft(3) & " " & TOT.PadLeft(6) & Environment.NewLine)

                    ' Append the remaining lines of the item description
                    For i As Integer = 1 To lines.Count - 1
                        ' Continuation lines hold only the leftover description text, with the
                        ' numeric columns left blank.
                        .AppendText(lines(i).PadRight(10) & Environment.NewLine)
                    Next
                Next

                .AppendText("----------------------------------" & Environment.NewLine)

            Else '-------------------------------------ITEMS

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
                For x As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    Dim SN As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(14).Value) ' S.No
                    Dim N As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(15).Value)
                    Dim XB As Decimal = 0D
                    ' In this layout ToString is called on the cell value directly, so every row
                    ' must have a non-Nothing value in cell 28.
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(28).Value.ToString(), XB)
                    Dim Rat As String = XB.ToString("0.00")
                    ' This layout takes its total from cell 45, while the VAT-detail layout takes
                    ' it from cell 49.
                    Dim TOT As String = MainTransaction2.TransactionsTBLDataGridView.Rows(x).Cells(45).FormattedValue.ToString()
                    Const maxLineLength As Integer = 15 ' Maximum length for each line

                    ' Split the item description into lines of 15 characters each
                    Dim lines As New List(Of String)()
                    ' The description is cut into 15-character pieces. A 32-character name gives
                    ' pieces of 15, 15 and 2 characters, and an empty name gives no pieces until
                    ' the line below adds a blank one.
                    While N.Length > 0
                        If N.Length > maxLineLength Then
                            lines.Add(N.Substring(0, maxLineLength))
                            N = N.Substring(maxLineLength)
                        Else
                            lines.Add(N)
                            N = ""
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")

                    ' Append the first line with other information
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The widths 2+2+15+6+2+9 make a 36-character line. A serial number longer
                    ' than two characters shifts every later column.
                    .AppendText(SN.PadRight(2) & "  " & lines(0).PadRight(15) & Rat.PadLeft(6) & "  " & TOT.PadLeft(9) & Environment.NewLine)

                    ' Append the remaining lines of the item description
                    For i As Integer = 1 To lines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' The four leading spaces match the serial column plus its two-space gap,
                        ' so continuation text lines up under the first piece of the item name.
                        .AppendText("    " & lines(i).PadRight(15) & Environment.NewLine)
                    Next
                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center '-------------------------------------TOTAL
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' Alignment (35) is passed to TwoCol for the 10-point total and payment lines. Al (25)
            ' is passed only for the 14-point "Total Incl VAT" line.
            Dim Alignment As Integer = 35
            Dim Al As Integer = 25

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The totals are copied as text from MainTransaction2 and are not recalculated here,
            ' so they show exactly what that form displays.
            .AppendText(TwoCol("Total Excl VAT", MainTransaction2.TotalBillAmt.Text, Alignment) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, Alignment) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Taxable", MainTransaction2.TaxableTotalTXT.Text, Alignment) & Environment.NewLine)

            ' The non-taxable line is optional; the other total lines are always printed.
            If NonTaxableValueInPrintChk.Checked = True Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Non Taxable", MainTransaction2.NonTaxableTxt.Text, Alignment) & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The "10%" in this label is fixed text; the amount comes from TotalTaxTxt, whatever
            ' rates the items carry.
            .AppendText(TwoCol("Total VAT 10%", MainTransaction2.TotalTaxTxt.Text, Alignment) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The round-off amount is read from Label69's text.
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, Alignment) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol from the company settings is printed between dashes as a
            ' separator above the grand total.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            .AppendText(TwoCol("Total Incl VAT", MainTransaction2.BillAmountNet.Text, Al) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount in words is printed as MainTransaction2 already supplies it.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' The paid and change line appears only when the payment mode text is exactly "Cash".
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & "  Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)

            End If    '---------------------------
            '--------------------------PAYMENT DETAILS----------------------

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' The four payment checks test the same combo text against different values, so at
            ' most one block runs. Any other text prints no payment line at all.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' For cash, the label is the chosen cash account's text rather than a fixed word.
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, Alignment) & Environment.NewLine)

            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, Alignment) & Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, Alignment) & Environment.NewLine)
            End If
            ' Mixed payment prints three lines: the cash account amount, the bank account amount
            ' and the amount left on credit.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, Alignment) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, Alignment) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, Alignment) & Environment.NewLine)
            End If


            'PAY NO AND QR



            'SCAN TO PAY ONLY IF FILLED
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

                ' Without a QR image, the scan-to-pay block still prints its heading and the
                ' transfer ID, just without the picture.
                If MdiMainFrm.BankPaymetnQRPictureBox.Image IsNot Nothing Then

                    ' The image is redrawn at a fixed 144×144 pixels. DrawImage scales the source
                    ' to fill this square, so a non-square image is stretched.
                    Dim resizeImageSize As Integer = 144
                    Dim resizedImage As Bitmap = New Bitmap(resizeImageSize, resizeImageSize)

                    Using G As Graphics = Graphics.FromImage(resizedImage)
                        G.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        G.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, resizeImageSize, resizeImageSize)
                    End Using

                    ' The caret moves to the end with an empty selection so the paste inserts the
                    ' image after the text already written instead of replacing anything.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' RichTextBox has no direct image-append call, so the image goes through the
                    ' system clipboard and Paste. This replaces whatever the clipboard held
                    ' before.
                    Clipboard.SetImage(resizedImage)
                    RichTextBox1.Paste()
                    resizedImage.Dispose()
                    ' RichTextBox1 is the same control as the With target, so this newline simply
                    ' ends the line that holds the image.
                    RichTextBox1.AppendText(Environment.NewLine)

                End If

                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                ' The transfer ID or IBAN text is printed under the QR image, and also alone when
                ' no image is set.
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text & Environment.NewLine)
            End If
            '-----------------------

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            ' The footer is the text of cell 71 of the current voucher-setting row, in a smaller
            ' 8-point font.
            .AppendText((MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine))

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The receipt ends with these two short centred lines after the footer. The method
            ' only fills RichTextBox1 and does not print anything itself.
            .AppendText("..." & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)


        End With
    End Sub

End Class
