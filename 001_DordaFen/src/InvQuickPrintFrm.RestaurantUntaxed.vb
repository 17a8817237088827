' Builds a restaurant receipt as formatted text in RichTextBox1. The header data comes from
' MdiMainFrm, from the current voucher-settings row and from the MainTransaction2 form, and the
' body lists each transaction grid row, then the bill totals and the payment split.
' Restaurant_Without_VAT_1 clears the box first, so each call rebuilds the whole receipt from
' whatever those forms show at that moment. Each block sets alignment and a Consolas font before
' appending, so every appended run takes that formatting. VATDetailsChk chooses between two
' item-table layouts, the payment mode chooses which settlement lines appear, and an optional
' payment QR image goes in through the clipboard.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class InvQuickPrintFrm
    Inherits Form

    ''' <summary>
    ''' Needs a current row in MainTransaction2.VoucherSettingTBLDataGridView, because the heading,
    ''' the voucher-number line and the footer text are read from fixed cell indexes of that row
    ''' (53, 55 to 57 and 71).
    ''' </summary>
    Private Sub Restaurant_Without_VAT_1()
        Dim printFont As Font
        With RichTextBox1
            ' Clearing first means nothing from an earlier receipt survives, and all later
            ' formatting applies at the end of the now-empty box.
            .Clear()
            ' Alignment and font are set before AppendText so they govern the text appended next.
            ' Set afterwards, the new run would keep the previous style.
            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 13, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText(MdiMainFrm.ComNameTextBox.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 8, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(MdiMainFrm.ComAddressTextBox.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            ' Blank lines in 5-point Consolas, and below in 2-point, act as thin vertical spacers,
            ' shorter than a full 10-point blank line.
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            ' The 34-dash rule at 10 points is the width reference that the item columns below are
            ' padded to match.
            .AppendText("----------------------------------" + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 14, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 2, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            ' The voucher-number line joins the caption from cell 55 and " : ", then the VcNoTxt
            ' number placed between the values of cells 56 and 57. The & operator turns a Nothing
            ' value into an empty string instead of failing.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            ' Date and time are copied as the pickers' displayed text, so their format is whatever
            ' the pickers show.
            .AppendText("Date : " + MainTransaction2.DatePicMain.Text + " - " + MainTransaction2.TimePicMain.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("User : " + MainTransaction2.UserLbL.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("Waiter : " + MainTransaction2.EmployeeTxt.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("Order Type : " + MainTransaction2.ordertypttxt.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("Location : " + MainTransaction2.orderrefertxt.Text + Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("Customer : " + MainTransaction2.PartyMain.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText("Mob : " + MainTransaction2.PartyMOB.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            ' The customer address follows in regular weight and without a label, under the bold
            ' labelled lines.
            .AppendText(MainTransaction2.PartyAddressTxt.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            ' When checked, each row prints its rate, quantity and VAT percent. When unchecked,
            ' each row prints a serial value, the item name, the value of cell 28 and a total.
            If VATDetailsChk.Checked = True Then

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText("----------------------------------" + Environment.NewLine)

                ' No font is set for the column header and its rule, so they keep the 10-point
                ' regular font set just above.
                .AppendText("Description  Qty  Rate  VAT%  Total" + Environment.NewLine)

                .AppendText("----------------------------------" + Environment.NewLine)

                ' Rows are read by fixed column index: 15 for the description, 28 for the rate, 31
                ' for the quantity, 27 for the VAT percent and 49 for the formatted total.
                For rowIndex As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' Access the cell value from the "Description" column for each row
                    Dim cellValue As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(15).Value)
                    Dim rateDecimal As Decimal = 0
                    ' A value TryParse cannot read leaves the decimal at 0, so a blank or
                    ' non-numeric cell prints as 0.00 and raises no error.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(28).Value), rateDecimal)
                    Dim rateRounded As String = rateDecimal.ToString("0.00")

                    Dim qty As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(31).Value), qty)
                    Dim qtyRounded As String = qty.ToString("0.000")

                    Dim vat As Decimal = 0
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(27).Value), vat)
                    ' VAT is shown as a whole percent; for example, 5 becomes "5%".
                    Dim vatRounded As String = vat.ToString("0") + "%"

                    ' The total uses the cell's FormattedValue, so it appears exactly as the grid
                    ' formats it and is not re-rounded here.
                    Dim totalRounded As String = MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(49).FormattedValue.ToString()

                    Dim remainingText As String = cellValue

                    ' Split text into chunks of maximum 10 characters
                    Dim chunks As New List(Of String)()
                    ' An empty description gives one blank chunk. Example: "Chicken Biryani Large"
                    ' (21 chars) becomes "Chicken Bi", "ryani Larg" and "e".
                    While remainingText.Length > 0
                        If remainingText.Length > 10 Then
                            chunks.Add(remainingText.Substring(0, 10))
                            remainingText = remainingText.Substring(10)
                        Else
                            chunks.Add(remainingText)
                            remainingText = ""
                        End If
                    End While
                    If chunks.Count = 0 Then chunks.Add("")

                    ' Append the first chunk with formatting
                    .AppendText(chunks(0).PadRight(10) & rateRounded.PadLeft(6) & " " & qtyRounded.PadLeft(7) & " " & vatRounded.PadLeft(3) & " " & totalRounded.PadLeft(6) + Environment.NewLine)

                    ' Append the remaining chunks
                    For i As Integer = 1 To chunks.Count - 1
                        ' Continuation lines carry only description text, so a long name runs over
                        ' several lines beneath its one priced line.
                        .AppendText((chunks(i).PadRight(10)) + Environment.NewLine)
                    Next

                Next
                ' This closing rule separates the item rows from the spacer and the totals that
                ' follow.
                .AppendText("----------------------------------" + Environment.NewLine)
            Else
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText("----------------------------------" + Environment.NewLine)


                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                ' The header matches the row padding below: a 2-character serial and two spaces, a
                ' 15-character item, then numbers padded to 6 and 9 characters with two spaces
                ' between.
                .AppendText("S.  Item               Qty     Total" + Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText("----------------------------------" + Environment.NewLine)

                For rowIndex As Integer = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' Cell 14 fills the 2-character serial column. A value longer than two
                    ' characters pushes the rest of its line to the right.
                    Dim cellValue As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(14).Value)  'ItemCode or RowNumber 
                    Dim remainingText As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(15).Value)
                    Dim QtyDecimal As Decimal = 0

                    ' Cell 28 is parsed and shown with two decimals in the column headed Qty. Text
                    ' that does not parse leaves 0.00.
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(28).Value.ToString(), QtyDecimal)
                    Dim roundedRate As String = QtyDecimal.ToString("0.00")

                    ' The total comes from the formatted value of cell 45, as the grid displays
                    ' it.
                    Dim roundedTotal As String = MainTransaction2.TransactionsTBLDataGridView.Rows(rowIndex).Cells(45).FormattedValue.ToString()

                    ' Split text into chunks of maximum 15 characters
                    Dim chunks As New List(Of String)()
                    ' The split works like the VAT layout's, but at 15 characters: "Chicken
                    ' Biryani Large" becomes "Chicken Biryani" and " Large".
                    While remainingText.Length > 0
                        If remainingText.Length > 15 Then
                            chunks.Add(remainingText.Substring(0, 15))
                            remainingText = remainingText.Substring(15)
                        Else
                            chunks.Add(remainingText)
                            remainingText = ""
                        End If
                    End While
                    ' An empty description still yields one chunk, so the row's serial and total
                    ' are printed.
                    If chunks.Count = 0 Then chunks.Add("")

                    ' Append the first chunk with formatting
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The line is 2 + 2 + 15 + 6 + 2 + 9 = 36 characters when every value fits its
                    ' pad.
                    .AppendText(cellValue.PadRight(2) & "  " & chunks(0).PadRight(15) & roundedRate.PadLeft(6) & "  " & roundedTotal.PadLeft(9) + Environment.NewLine)

                    ' Append the remaining chunks
                    For i As Integer = 1 To chunks.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' Four leading spaces line up the continuation text under the item column,
                        ' matching the 2-character serial and its 2-space gap.
                        .AppendText("    " + chunks(i).PadRight(15) + Environment.NewLine)
                    Next

                Next
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText("----------------------------------" + Environment.NewLine)

            End If
            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            ' These widths are passed to TwoCol. The 35 width goes with the 10-point lines, and
            ' the 25 width with the 14-point Net Total line, where fewer characters fit across a
            ' line at the larger size.
            Dim LabelLeftSpace As Integer = 35
            Dim ValueLeftSpace As Integer = 25

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            ' Summary amounts are copied as the text MainTransaction2 displays. Nothing is
            ' recomputed here, so the receipt matches the form.
            .AppendText(TwoCol("Grand Total", MainTransaction2.TotalBillAmt.Text, LabelLeftSpace) + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, LabelLeftSpace) + Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, LabelLeftSpace) + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            ' The currency symbol from MdiMainFrm sits inside a dashed rule just above the net
            ' total.
            .AppendText("-------------  " + MdiMainFrm.ComSymbolTextBox.Text + "  -------------" + Environment.NewLine)


            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 14, FontStyle.Bold)
            .SelectionFont = printFont
            .AppendText(TwoCol("Net Total", MainTransaction2.BillAmountNet.Text, ValueLeftSpace) + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText("----------------------------------" + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 9, FontStyle.Regular)
            .SelectionFont = printFont
            ' The amount in words is printed centred, exactly as MainTransaction2 shows it.
            .AppendText(MainTransaction2.InWords.Text + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            ' Payment-mode tests are exact string comparisons on the combo text, so a mode other
            ' than Cash, Bank, Credit or Mixed prints no settlement line. For Cash, the paid and
            ' change line comes before the spacer below.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                printFont = New Font("Consolas", 9, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText("Paid : " + MainTransaction2.MOPPaidAmtTxt.Text + "  Change : " + MainTransaction2.MOPBalAmtTxt.Text + Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            ' The second Cash test puts the cash account and its amount after the spacer, so a
            ' Cash receipt shows both lines around that gap.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, LabelLeftSpace) + Environment.NewLine)
            End If

            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, LabelLeftSpace) + Environment.NewLine)
            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, LabelLeftSpace) + Environment.NewLine)
            End If

            ' Mixed prints all three parts, cash, bank and credit, whatever their amounts.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, LabelLeftSpace) + Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, LabelLeftSpace) + Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, LabelLeftSpace) + Environment.NewLine)
            End If

            ' The QR section appears only when the transfer ID or IBAN text is not empty. The
            ' image inside it is optional, so the heading and ID can print without a picture.
            If MdiMainFrm.BankTranferIDorIBANTextBox.Text <> "" Then
                .SelectionAlignment = HorizontalAlignment.Center
                printFont = New Font("Consolas", 5, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText(" " + Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                printFont = New Font("Consolas", 10, FontStyle.Regular)
                .SelectionFont = printFont
                .AppendText("----------------------------------" + Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Center
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText("SCAN TO PAY" + Environment.NewLine)

                If MdiMainFrm.BankPaymetnQRPictureBox.Image IsNot Nothing Then
                    ' The QR image is redrawn onto a 144 by 144 bitmap with bicubic interpolation,
                    ' so it goes in at one fixed size whatever the size of the source picture.
                    Dim Aftersizing As Integer = 144
                    Dim resized As Bitmap = New Bitmap(Aftersizing, Aftersizing)
                    Using g As Graphics = Graphics.FromImage(resized)
                        g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, Aftersizing, Aftersizing)
                    End Using

                    ' Moving the caret to the end with a zero-length selection makes the paste
                    ' insert after the existing text, instead of replacing a selection.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    ' Set horizontal alignment for image
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    ' The image reaches the RichTextBox through Clipboard.SetImage and Paste. This
                    ' replaces whatever the clipboard held before.
                    Clipboard.SetImage(resized)
                    RichTextBox1.Paste()
                    ' The bitmap is disposed only after Paste has inserted the clipboard copy.
                    resized.Dispose()
                    ' The newline makes the ID text that follows start on its own line below the
                    ' image.
                    RichTextBox1.AppendText(Environment.NewLine)
                End If

                .SelectionAlignment = HorizontalAlignment.Center
                printFont = New Font("Consolas", 10, FontStyle.Bold)
                .SelectionFont = printFont
                .AppendText(MdiMainFrm.BankTranferIDorIBANTextBox.Text + Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText("----------------------------------" + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 5, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText(" " + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            printFont = New Font("Consolas", 8, FontStyle.Regular)
            .SelectionFont = printFont
            ' The footer text comes from cell 71 of the current voucher-settings row and is
            ' printed in 8 points.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            ' The "..." and "." lines add trailing content after the closing footer text and rule.
            .AppendText("..." + Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            printFont = New Font("Consolas", 10, FontStyle.Regular)
            .SelectionFont = printFont
            .AppendText("." + Environment.NewLine)


        End With
    End Sub

End Class
