' Prints the contents of RichTextBox1 on up to three chosen printers, and keeps the form's
' template, printer and option choices in text files in the application directory. A print click
' sets printCharIndex to zero and calls PrintDoc.Print once for each enabled printer. Each
' PrintPage event may draw the logo from MdiMainFrm.ComLogoPictureBox on the first page. It then
' passes the remaining text range to the rich edit control through EM_FORMATRANGE, which draws
' into the printer context and reports where the next page must start. The timer path prints once,
' closes the form and enables a timer on MainTransaction2.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class InvQuickPrintFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents VATDetailsChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NonTaxableValueInPrintChk As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' 1081 is WM_USER (1024) plus 57, the Win32 code of the rich edit EM_FORMATRANGE message.
    ''' </summary>
    Private Const EM_FORMATRANGE As Integer = 1081
    ''' <summary>
    ''' Index of the character where the next page's text begins; zero means the first page comes
    ''' next, which is also the only case that draws the logo.
    ''' </summary>
    Private printCharIndex As Integer 'track the last printed characters 
    Private WithEvents PrintDoc As PrintDocument

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TemplateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Printer1Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Printer2Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents SecondPrintChk As System.Windows.Forms.CheckBox
    Friend WithEvents PrintTimer As System.Windows.Forms.Timer
    Friend WithEvents ThirdPrintChk As System.Windows.Forms.CheckBox
    Friend WithEvents Printer3Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents LogoCheck As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Writes each setting to its own file, replacing any earlier file: combo boxes store their
    ''' text, and check boxes store Enable or Disable, which LoadQuickPrintSettings reads back.
    ''' </summary>
    Private Sub SaveQuickPrintSettings()
        Dim AppPath As String = My.Application.Info.DirectoryPath

        Dim SaveSetting = Sub(fileName As String, value As String)
                              Dim filePath As String = IO.Path.Combine(AppPath, fileName)
                              IO.File.WriteAllText(filePath, value)
                          End Sub

        SaveSetting("QuickPrintTemplate.dll", TemplateCombo.Text)
        SaveSetting("QuickPrinter1.dll", Printer1Cmb.Text)
        SaveSetting("QuickPrinter2.dll", Printer2Cmb.Text)
        SaveSetting("QuickPrinter3.dll", Printer3Cmb.Text)

        SaveSetting("QuickSecondPrintEnable.dll", If(SecondPrintChk.Checked, "Enable", "Disable"))
        SaveSetting("QuickThirdPrintEnable.dll", If(ThirdPrintChk.Checked, "Enable", "Disable"))
        SaveSetting("QuickLogoPrintEnable.dll", If(LogoCheck.Checked, "Enable", "Disable"))
        SaveSetting("QuickVATDetailsPrintEnable.dll", If(VATDetailsChk.Checked, "Enable", "Disable"))
        SaveSetting("QuickNonTaxableValueInPrintEnable.dll", If(NonTaxableValueInPrintChk.Checked, "Enable", "Disable"))
    End Sub

    ''' <summary>
    ''' A missing file makes LoadSetting return Nothing rather than throw.
    ''' </summary>
    Private Sub LoadQuickPrintSettings()
        Dim AppPath As String = My.Application.Info.DirectoryPath

        Dim LoadSetting = Function(fileName As String) As String
                              Dim filePath As String = IO.Path.Combine(AppPath, fileName)
                              If IO.File.Exists(filePath) Then
                                  Return IO.File.ReadAllText(filePath)
                              End If
                              Return Nothing
                          End Function

        Dim templateVal = LoadSetting("QuickPrintTemplate.dll")
        ' An absent or empty file leaves the combo's current text as it is instead of blanking it.
        If Not String.IsNullOrEmpty(templateVal) Then TemplateCombo.Text = templateVal

        Dim printer1Val = LoadSetting("QuickPrinter1.dll")
        If Not String.IsNullOrEmpty(printer1Val) Then Printer1Cmb.Text = printer1Val

        Dim printer2Val = LoadSetting("QuickPrinter2.dll")
        If Not String.IsNullOrEmpty(printer2Val) Then Printer2Cmb.Text = printer2Val

        Dim printer3Val = LoadSetting("QuickPrinter3.dll")
        If Not String.IsNullOrEmpty(printer3Val) Then Printer3Cmb.Text = printer3Val

        ' Checkboxes
        Dim secondVal = LoadSetting("QuickSecondPrintEnable.dll")
        ' A missing file gives Nothing, which VB compares as an empty string, so the box is
        ' unchecked; any text other than exactly Enable also unchecks it.
        If secondVal = "Enable" Then
            SecondPrintChk.Checked = True
        Else
            SecondPrintChk.Checked = False
        End If

        Dim thirdVal = LoadSetting("QuickThirdPrintEnable.dll")
        If thirdVal = "Enable" Then
            ThirdPrintChk.Checked = True
        Else
            ThirdPrintChk.Checked = False
        End If

        Dim logoVal = LoadSetting("QuickLogoPrintEnable.dll")
        If logoVal = "Enable" Then
            LogoCheck.Checked = True
        Else
            LogoCheck.Checked = False
        End If

        Dim vatVal = LoadSetting("QuickVATDetailsPrintEnable.dll")
        If vatVal = "Enable" Then
            VATDetailsChk.Checked = True
        Else
            VATDetailsChk.Checked = False
        End If

        Dim nonTaxVal = LoadSetting("QuickNonTaxableValueInPrintEnable.dll")
        If nonTaxVal = "Enable" Then
            NonTaxableValueInPrintChk.Checked = True
        Else
            NonTaxableValueInPrintChk.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Right-aligns rightText against leftText: TwoCol("Tax", "5.00", 12) pads "Tax" to 8
    ''' characters, giving 12 in total. A leftText longer than that padding is not cut, so the
    ''' result can exceed totalWidth.
    ''' </summary>
    Private Function TwoCol(leftText As String, rightText As String, totalWidth As Integer) As String
        Return leftText.PadRight(totalWidth - rightText.Length) & rightText
    End Function

    ''' <summary>
    ''' PrintDoc.Print raises this once per page. Page and margin bounds arrive in hundredths of an
    ''' inch and are multiplied by 14.4 to get the twips (1440 per inch) that EM_FORMATRANGE
    ''' expects, so a 5-unit margin becomes 72 twips.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDoc.PrintPage
        ' Extra downward offset, in hundredths of an inch, for the top of the text area; it stays
        ' 0 unless a logo is drawn on this page.
        Dim imageBottom As Integer = 0

        ' === LOGO HANDLING ===
        If LogoCheck.Checked Then
            ' Later pages arrive with printCharIndex already past zero, so the logo appears on the
            ' first page only.
            If printCharIndex = 0 Then
                Dim logoImage As Image = MdiMainFrm.ComLogoPictureBox.Image
                Dim desiredHeight As Integer = 150
                Dim desiredWidth As Integer = 150
                Dim spacingAfterImage As Integer = 10

                ' With the logo option on but no image loaded, nothing is drawn and the text
                ' starts at the margin top. Otherwise the 150-unit logo is centred: with margin
                ' left 5 and width 817, centerX is 5 + (667 \ 2) = 338.
                If logoImage IsNot Nothing Then
                    ' Center horizontally
                    Dim centerX As Integer = e.MarginBounds.Left + ((e.MarginBounds.Width - desiredWidth) \ 2)
                    ' After drawing at the margin top, imageBottom becomes 150 + 10 = 160, so the
                    ' text rectangle's top moves to (Top + 160) * 14.4 twips, about 1.6 inches
                    ' lower.
                    Dim topY As Integer = e.MarginBounds.Top

                    ' Draw image
                    e.Graphics.DrawImage(logoImage, centerX, topY, desiredWidth, desiredHeight)

                    ' Start Y after image
                    imageBottom = desiredHeight + spacingAfterImage
                End If
            End If
        End If

        ' === RICHTEXTBOX PRINTING ===
        ' Get printer device context handle
        Dim hdc As IntPtr = e.Graphics.GetHdc

        ' Define the content area (printable area, shifted down if needed)
        Dim rect As New RECT With {
            .Left = CInt(e.MarginBounds.Left * 14.4),
            .Top = CInt((e.MarginBounds.Top + imageBottom) * 14.4),
            .Right = CInt(e.MarginBounds.Right * 14.4),
            .Bottom = CInt(e.MarginBounds.Bottom * 14.4)
        }

        ' Define the full page rectangle (twips)
        Dim rectPage As New RECT With {
            .Left = 0,
            .Top = 0,
            .Right = CInt(e.PageBounds.Width * 14.4),
            .Bottom = CInt(e.PageBounds.Height * 14.4)
        }

        ' Set character range to be printed
        Dim charRange As New CHARRANGE With {
            .cpMin = printCharIndex,
            .cpMax = RichTextBox1.TextLength
        }

        ' Set formatting parameters for RichTextBox rendering
        Dim formatRange As New FORMATRANGE With {
            .hdc = hdc,
            .hdcTarget = hdc,
            .rc = rect,
            .rcPage = rectPage,
            .chrg = charRange
        }

        ' Convert to unmanaged memory to pass to SendMessage
        Dim lParam As IntPtr = Marshal.AllocCoTaskMem(Marshal.SizeOf(formatRange))
        ' False because the block is freshly allocated and holds no old data to free. In the next
        ' call, wParam 1 makes the control render rather than only measure, and it returns the
        ' index of the first character that did not fit. The block is freed and the device context
        ' released before the Graphics object is used again.
        Marshal.StructureToPtr(formatRange, lParam, False)

        ' Send EM_FORMATRANGE message to render text and return last printed character index
        Dim nextCharIndex As Integer = SendMessage(RichTextBox1.Handle, EM_FORMATRANGE, New IntPtr(1), lParam).ToInt32

        ' Free allocated memory
        Marshal.FreeCoTaskMem(lParam)

        ' Release device context handle
        e.Graphics.ReleaseHdc(hdc)

        ' Check if there are more characters to print
        If nextCharIndex < RichTextBox1.TextLength Then
            ' The next PrintPage call resumes from here, and because the value is nonzero it skips
            ' the logo.
            printCharIndex = nextCharIndex
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting to zero readies the field for the next Print. The final message with a
            ' zero lParam makes the control free its cached formatting data.
            printCharIndex = 0
            ' Clear formatting cache
            SendMessage(RichTextBox1.Handle, EM_FORMATRANGE, IntPtr.Zero, IntPtr.Zero)
        End If
    End Sub

    ''' <summary>
    ''' Every copy needs a template name and a printer name; the second and third copies also need
    ''' their check boxes ticked. Print runs the whole page loop before it returns, so each reset of
    ''' printCharIndex starts its copy at the first character, with the logo.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As System.Object, e As System.EventArgs) Handles PrintBtn.Click
        If TemplateCombo.Text <> "" And Printer1Cmb.Text <> "" Then
            ' The printer name comes from the selected list item, not the typed text.
            PrintDoc.PrinterSettings.PrinterName = Printer1Cmb.SelectedItem.ToString()

            ' Margins are in hundredths of an inch, so 5 is 0.05 inch per side; this moves both
            ' the logo and the text rectangles.
            PrintDoc.DefaultPageSettings.Margins = New Printing.Margins(5, 5, 5, 5) ' reduce margins

            printCharIndex = 0
            PrintDoc.Print()
        End If


        If TemplateCombo.Text <> "" And Printer2Cmb.Text <> "" Then
            If SecondPrintChk.Checked = True Then
                PrintDoc.PrinterSettings.PrinterName = Printer2Cmb.SelectedItem.ToString()

                PrintDoc.DefaultPageSettings.Margins = New Printing.Margins(5, 5, 5, 5) ' reduce margins

                printCharIndex = 0
                PrintDoc.Print()
            End If

        End If

        If TemplateCombo.Text <> "" And Printer3Cmb.Text <> "" Then
            If ThirdPrintChk.Checked = True Then
                PrintDoc.PrinterSettings.PrinterName = Printer3Cmb.SelectedItem.ToString()

                PrintDoc.DefaultPageSettings.Margins = New Printing.Margins(5, 5, 5, 5) ' reduce margins

                printCharIndex = 0
                PrintDoc.Print()
            End If
        End If

        ' Settings are written only when MainTransaction2.DesignModeChk is checked, after all
        ' copies have been sent.
        If MainTransaction2.DesignModeChk.Checked = True Then
            SaveQuickPrintSettings()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless MainTransaction2 is visible. Otherwise it clears the text, closes this
    ''' form, and then enables MainTransaction2.VoucherChaingeTimer.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As System.Object, e As System.EventArgs) Handles CloseBtn.Click
        If MainTransaction2.Visible = True Then
            RichTextBox1.Text = ""
            Me.Close()
            MainTransaction2.VoucherChaingeTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the button's print path once, then the same close sequence as CloseBtn_Click. The timer
    ''' is then disabled so a later tick does not print again.
    ''' </summary>
    Private Sub PrintTimer_Tick(sender As System.Object, e As System.EventArgs) Handles PrintTimer.Tick
        PrintBtn_Click(sender, e)
        If MainTransaction2.Visible = True Then
            RichTextBox1.Text = ""
            Me.Close()
            MainTransaction2.VoucherChaingeTimer.Enabled = True
        End If

        PrintTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Each template selection calls PreviewBtn_Click, passing this combo as sender.
    ''' </summary>
    Private Sub TemplateCombo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TemplateCombo.SelectedIndexChanged
        PreviewBtn_Click(sender, e)
    End Sub

End Class
