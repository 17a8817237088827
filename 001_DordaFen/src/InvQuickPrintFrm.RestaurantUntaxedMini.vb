' Builds a narrow-format restaurant receipt without VAT totals. It does this by appending
' formatted text runs into RichTextBox1, taking company details from MdiMainFrm and the sale from
' MainTransaction2's grids and fields. When the form loads, it fills the three printer lists with
' the installed printers and calls LoadQuickPrintSettings. Only then does it read TemplateCombo
' and call the matching receipt builder. PreviewBtn repeats that same dispatch, so a new template
' name must be added to both chains. DesignModeChk decides whether PictureBox1 covers the form and
' whether PrintTimer runs. The checkboxes only show or hide the second and third printer lists.
Imports System.Drawing.Printing
Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hidden when MainTransaction2's design-mode box is checked; otherwise docked to fill the form
    ''' over the other controls.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Each block sets SelectionAlignment and SelectionFont on the empty caret selection before
    ''' AppendText, so the appended run takes that format. Setting a format after appending would
    ''' style nothing. Consolas is fixed-width, which is what lets the PadLeft and PadRight columns
    ''' below line up. This builder reads VoucherSettingTBLDataGridView.CurrentRow several times, so
    ''' that grid must have a current row when it is called.
    ''' </summary>
    Private Sub Restaurant_Without_VAT_Mini_1()
        With RichTextBox1
            ' Clearing first means repeated Preview clicks rebuild the receipt instead of
            ' appending a second copy.
            .Clear()
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 13, FontStyle.Bold)
            .AppendText(MdiMainFrm.ComNameTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 8, FontStyle.Regular)
            .AppendText(MdiMainFrm.ComAddressTextBox.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            ' A blank line in a 5-point font acts as a small vertical gap between sections; the
            ' 2-point one further down is an even smaller gap.
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            ' The heading comes from column 53 of the current voucher-setting row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(53).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 2, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Joins column 55, " : ", then column 56, VcNoTxt and column 57 with no separators.
            ' With cells "Bill", "A-", "" and number "42", the line reads "Bill : A-42".
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(55).Value & " : " & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(56).Value & MainTransaction2.VcNoTxt.Text & MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(57).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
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


            ' VATDetailsChk picks between two table layouts. Checked gives a 10-character
            ' description with price, quantity, VAT% and total. Unchecked gives a serial number, a
            ' 15-character item name, price and total.
            If VATDetailsChk.Checked = True Then

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
                .AppendText("Description  Qty  Rate  VAT%  Total" & Environment.NewLine)
                .AppendText("----------------------------------" & Environment.NewLine)

                For r = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' Convert.ToString turns a Nothing or DBNull cell into an empty string, so an
                    ' empty description still reaches the wrapping loop.
                    Dim fullDescription As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(r).Cells(15).Value)

                    Dim uprice As String
                    Dim uprice11 As Decimal = 0D
                    ' TryParse leaves the value at 0 when the cell text is not a number, so a bad
                    ' cell prints as "0.00" instead of throwing.
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(r).Cells(28).Value), uprice11)
                    uprice = uprice11.ToString("0.00")

                    Dim qty As String
                    Dim qty11 As Decimal = 0D
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(r).Cells(31).Value), qty11)
                    ' Quantities always show three decimals, for example 2 becomes "2.000".
                    qty = qty11.ToString("0.000")

                    Dim vatPerc As String
                    Dim vatPerc11 As Decimal = 0D
                    Decimal.TryParse(Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(r).Cells(27).Value), vatPerc11)
                    ' The "0" format drops decimals, so 15 prints as "15%" and a fractional rate
                    ' is rounded to a whole number.
                    vatPerc = vatPerc11.ToString("0") & "%"

                    ' FormattedValue keeps the grid's own display format for column 49, so the
                    ' total is not reformatted here.
                    Dim total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(r).Cells(49).FormattedValue.ToString()

                    ' Wrap description manually into chunks of 10 chars
                    Dim lines As New List(Of String)
                    ' Cuts the description into 10-character pieces. A 23-character name gives
                    ' pieces of 10, 10 and 3; the first piece goes on the detail row and the rest
                    ' go on their own lines.
                    Dim remaining As String = fullDescription
                    While remaining.Length > 0
                        If remaining.Length > 10 Then
                            lines.Add(remaining.Substring(0, 10))
                            remaining = remaining.Substring(10)
                        Else
                            lines.Add(remaining)
                            remaining = ""
                        End If
                    End While
                    ' An empty description yields no pieces, so one empty piece is added to keep
                    ' lines(0) valid for the detail row. That row is 10+6+1+7+1+3+1+6 = 35
                    ' characters wide; PadLeft never truncates, so longer values widen it.
                    If lines.Count = 0 Then lines.Add("")

                    ' First line: full details
                    .AppendText(lines(0).PadRight(10) & uprice.PadLeft(6) & " " & qty.PadLeft(7) & " " & vatPerc.PadLeft(3) & " " & total.PadLeft(6) & Environment.NewLine)

                    ' Subsequent wrapped lines: only description part
                    For i = 1 To lines.Count - 1
                        ' Continuation rows carry only the rest of the description, left-aligned
                        ' under the description column.
                        .AppendText(lines(i).PadRight(10) & Environment.NewLine)
                    Next
                Next
                ' Closes the table with the same rule line that opened it.
                .AppendText("----------------------------------" & Environment.NewLine)
            Else

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                ' Header for the non-VAT layout. The first-row padding below (2, two spaces, 15)
                ' is sized to these column positions.
                .AppendText("S.  Item               Qty     Total" & Environment.NewLine)

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)

                For g = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                    ' The serial number comes from column 14 and is padded to 2 characters; a
                    ' three-digit number pushes the row one character wider.
                    Dim sno As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(g).Cells(14).Value)
                    Dim itemFullName As String = Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.Rows(g).Cells(15).Value)
                    Dim uprice11 As Decimal = 0D
                    ' Unlike the VAT branch, this calls ToString on the cell value directly, so
                    ' the cell must not be Nothing. Text that does not parse still gives 0.
                    Decimal.TryParse(MainTransaction2.TransactionsTBLDataGridView.Rows(g).Cells(28).Value.ToString, uprice11)
                    Dim uprice As String = uprice11.ToString("0.00")

                    ' This layout takes its total from column 45, while the VAT layout uses column
                    ' 49.
                    Dim total As String = MainTransaction2.TransactionsTBLDataGridView.Rows(g).Cells(45).FormattedValue.ToString()

                    Dim lines As New List(Of String)
                    Dim remaining As String = itemFullName

                    ' Same wrapping idea with 15-character pieces: a 32-character name gives 15,
                    ' 15 and 2.
                    While remaining.Length > 0
                        If remaining.Length > 15 Then
                            lines.Add(remaining.Substring(0, 15)) ' chunk of 15
                            remaining = remaining.Substring(15)
                        Else
                            lines.Add(remaining)
                            remaining = ""
                        End If
                    End While
                    If lines.Count = 0 Then lines.Add("")
                    ' First line with all details
                    .SelectionAlignment = HorizontalAlignment.Left
                    ' The row is 2+2+15+6+2+9 = 36 characters when no value overflows its padding.
                    .AppendText(sno.PadRight(2) & "  " & lines(0).PadRight(15) & uprice.PadLeft(6) & "  " & total.PadLeft(9) & Environment.NewLine)

                    ' Continuation lines (description only, indented)
                    For i = 1 To lines.Count - 1
                        .SelectionAlignment = HorizontalAlignment.Left
                        ' Four spaces of indent equal the 2-character serial plus its 2-space gap,
                        ' so wrapped text lines up under the item name.
                        .AppendText("    " & lines(i).PadRight(15) & Environment.NewLine)
                    Next
                Next

                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
                .AppendText("----------------------------------" & Environment.NewLine)
            End If

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)


            ' Regular 10-point rows get 35 characters. The 14-point Net Total row gets 25, which
            ' is 35 × 10 / 14, because the larger glyphs fit fewer characters on the same paper
            ' width.
            Dim totalWidth As Integer = 35
            Dim pqtotalWidth As Integer = 25

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' Each summary row passes a label, a text value from MainTransaction2 and a width to
            ' TwoCol. The amounts are printed exactly as the form shows them, with no
            ' reformatting.
            .AppendText(TwoCol("Grand Total", MainTransaction2.TotalBillAmt.Text, totalWidth) & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            .AppendText(TwoCol("Discount", MainTransaction2.PurBillDiscountTextBox.Text, totalWidth) & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
            ' The round-off amount is read from Label69's text.
            .AppendText(TwoCol("Round Off", MainTransaction2.Label69.Text, totalWidth) & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' The currency symbol from MdiMainFrm sits between dashes as the divider above the net
            ' total.
            .AppendText("-------------  " & MdiMainFrm.ComSymbolTextBox.Text & "  -------------" & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 14, FontStyle.Bold)
            .AppendText(TwoCol("Net Total", MainTransaction2.BillAmountNet.Text, pqtotalWidth) & Environment.NewLine)
            .SelectionAlignment = HorizontalAlignment.Left
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("----------------------------------" & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 9, FontStyle.Regular)
            ' The amount-in-words text is copied as-is and centered; long text wraps at the
            ' control's width.
            .AppendText(MainTransaction2.InWords.Text & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)

            ' Payment mode is matched against the exact strings "Cash", "Bank", "Credit" and
            ' "Mixed". Any other text, including a different case, prints no payment rows. Paid
            ' and change amounts appear only for Cash.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Center
                .SelectionFont = New Font("Consolas", 9, FontStyle.Bold)
                .AppendText("Paid : " & MainTransaction2.MOPPaidAmtTxt.Text & " " & " Change : " & MainTransaction2.MOPBalAmtTxt.Text & Environment.NewLine)

            End If
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 5, FontStyle.Regular)
            .AppendText(" " & Environment.NewLine)
            ' A second Cash check, placed after the spacer, adds the cash account name and bill
            ' amount as a two-column row.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Cash" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MOPCashAccCombo.Text, MainTransaction2.MOPBillAmtTxt.Text, totalWidth) & Environment.NewLine)

            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Bank" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.BankCmb.Text, MainTransaction2.BankAmt.Text, totalWidth) & Environment.NewLine)

            End If
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Credit" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MOPPartyBillAmt.Text, totalWidth) & Environment.NewLine)

            End If
            ' Mixed mode prints three rows, one each for the cash part, the bank part and the
            ' credit part.
            If MainTransaction2.MSModeOfPaymentComboBox.Text = "Mixed" Then
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixCashCmb.Text, MainTransaction2.MixCashAmt.Text, totalWidth) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol(MainTransaction2.MixBankCmb.Text, MainTransaction2.MixBankAmt.Text, totalWidth) & Environment.NewLine)
                .SelectionAlignment = HorizontalAlignment.Left
                .SelectionFont = New Font("Consolas", 10, FontStyle.Bold)
                .AppendText(TwoCol("Credit", MainTransaction2.MixPartyAmt.Text, totalWidth) & Environment.NewLine)

            End If

            ' The payment section appears only when a transfer ID or IBAN is set. The QR image is
            ' added only if one is loaded, but the ID text below prints either way.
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
                ' Increase size for better scaling
                If MdiMainFrm.BankPaymetnQRPictureBox.Image IsNot Nothing Then
                    ' The QR image is redrawn into a 144×144 bitmap with bicubic interpolation. A
                    ' non-square source is stretched to a square.
                    Dim sizeAfterIncrease As Integer = 144
                    Dim originalImage As New Bitmap(sizeAfterIncrease, sizeAfterIncrease)
                    Using g As Graphics = Graphics.FromImage(originalImage)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.DrawImage(MdiMainFrm.BankPaymetnQRPictureBox.Image, 0, 0, sizeAfterIncrease, sizeAfterIncrease)
                    End Using


                    ' The caret is moved to the end before pasting so the image lands after "SCAN
                    ' TO PAY". The image goes in through the clipboard, which replaces whatever
                    ' the clipboard held. The bitmap is disposed only after Paste has used it.
                    RichTextBox1.SelectionStart = RichTextBox1.TextLength
                    RichTextBox1.SelectionLength = 0
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
                    Clipboard.SetImage(originalImage)
                    RichTextBox1.Paste()
                    originalImage.Dispose()
                    ' Ends the image line so the ID text that follows starts on a new line.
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
            ' The closing note comes from column 71 of the current voucher-setting row.
            .AppendText(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(71).Value & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            ' Two short centered lines end the receipt.
            .AppendText("..." & Environment.NewLine)

            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionFont = New Font("Consolas", 10, FontStyle.Regular)
            .AppendText("." & Environment.NewLine)

        End With
    End Sub


    ''' <summary>
    ''' Runs in this order: design-mode switch, printer lists, saved settings, receipt build, then
    ''' printer-list visibility. The template is read only after settings are loaded.
    ''' </summary>
    Private Sub InvQuickPrintFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When design mode is on, the overlay is hidden and PrintTimer stays off so the layout
        ' controls can be used. Otherwise PictureBox1 fills the form and PrintTimer is enabled.
        If MainTransaction2.DesignModeChk.Checked = True Then
            PictureBox1.Visible = False
            PrintTimer.Enabled = False
        Else
            PictureBox1.Visible = True
            PictureBox1.Dock = DockStyle.Fill
            PrintTimer.Enabled = True
        End If

        Printer1Cmb.Items.Clear()
        Printer2Cmb.Items.Clear()
        Printer3Cmb.Items.Clear()
        ' Every installed printer name goes into all three lists in the same order, so each list
        ' offers the same choices.
        For Each printer As String In PrinterSettings.InstalledPrinters
            Printer1Cmb.Items.Add(printer)
            Printer2Cmb.Items.Add(printer)
            Printer3Cmb.Items.Add(printer)
        Next
        LoadQuickPrintSettings()

        ' The template is chosen by exact text match. An empty or unknown name builds nothing,
        ' which leaves RichTextBox1 as it was.
        If TemplateCombo.Text = "Standard_VAT_1" Then
            Standard_VAT_1()
        ElseIf TemplateCombo.Text = "Standard_Without_VAT_1" Then
            Standard_Without_VAT_1()
        ElseIf TemplateCombo.Text = "Standard_VAT_Mini_1" Then
            Standard_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Standard_Without_VAT_Mini_1" Then
            Standard_Without_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_1" Then
            Restaurant_VAT_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Tittle10Percentage" Then
            Restaurant_VAT_Tittle10Percentage()
        ElseIf TemplateCombo.Text = "Restaurant_Without_VAT_1" Then
            Restaurant_Without_VAT_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Mini_1" Then
            Restaurant_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Mini_Tittle10Percentage" Then
            Restaurant_VAT_Mini_Tittle10Percentage()
        ElseIf TemplateCombo.Text = "Restaurant_Without_VAT_Mini_1" Then
            Restaurant_Without_VAT_Mini_1()
        End If

        ' CheckedChanged fires only when the value changes. These lines therefore set visibility
        ' explicitly for whatever state the boxes hold after settings are loaded.
        If SecondPrintChk.Checked = True Then
            Printer2Cmb.Visible = True
        Else
            Printer2Cmb.Visible = False
        End If

        If ThirdPrintChk.Checked = True Then
            Printer3Cmb.Visible = True
        Else
            Printer3Cmb.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the receipt from the current template name and current transaction data. This is
    ''' the only way to refresh it after a setting such as VATDetailsChk changes.
    ''' </summary>
    Private Sub PreviewBtn_Click(sender As Object, e As EventArgs) Handles PreviewBtn.Click
        If TemplateCombo.Text = "Standard_VAT_1" Then
            Standard_VAT_1()
        ElseIf TemplateCombo.Text = "Standard_Without_VAT_1" Then
            Standard_Without_VAT_1()
        ElseIf TemplateCombo.Text = "Standard_VAT_Mini_1" Then
            Standard_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Standard_Without_VAT_Mini_1" Then
            Standard_Without_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_1" Then
            Restaurant_VAT_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Tittle10Percentage" Then
            Restaurant_VAT_Tittle10Percentage()
        ElseIf TemplateCombo.Text = "Restaurant_Without_VAT_1" Then
            Restaurant_Without_VAT_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Mini_1" Then
            Restaurant_VAT_Mini_1()
        ElseIf TemplateCombo.Text = "Restaurant_VAT_Mini_Tittle10Percentage" Then
            Restaurant_VAT_Mini_Tittle10Percentage()
        ElseIf TemplateCombo.Text = "Restaurant_Without_VAT_Mini_1" Then
            Restaurant_Without_VAT_Mini_1()
        End If
    End Sub

    ''' <summary>
    ''' Shows the second printer list only while a second print is requested.
    ''' </summary>
    Private Sub SecondPrintChk_CheckedChanged(sender As Object, e As EventArgs) Handles SecondPrintChk.CheckedChanged
        If SecondPrintChk.Checked = True Then
            Printer2Cmb.Visible = True
        Else
            Printer2Cmb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same for the third printer list.
    ''' </summary>
    Private Sub ThirdPrintChk_CheckedChanged(sender As Object, e As EventArgs) Handles ThirdPrintChk.CheckedChanged
        If ThirdPrintChk.Checked = True Then
            Printer3Cmb.Visible = True
        Else
            Printer3Cmb.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Toggling VAT details does not rebuild the receipt here; the new layout appears on the next
    ''' Preview or Load.
    ''' </summary>
    Private Sub VATDetailsChk_CheckedChanged(sender As Object, e As EventArgs) Handles VATDetailsChk.CheckedChanged

    End Sub
End Class
