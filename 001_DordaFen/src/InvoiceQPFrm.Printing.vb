' Runs the print side of a report preview form. Each paper-size radio button writes a template
' name into PageSizeTemplateComboBox and requests a fresh preview through savebttn_Click, and the
' combo box fills width and height boxes in inches. The print button reads the same radio buttons
' to get a paper-size name and sends the report in ReportViewer3 to one printer, or to two when
' SecondPrintChk is checked. Three timers each act once and then switch themselves off: one
' refreshes the preview, one prints automatically and one re-enables the print button. Printing
' and the close button both stop every timer, close the form, clear SQL connection pools and may
' restart a timer on MainTransaction2.
Imports Microsoft.Reporting.WinForms

Partial Public Class InvoiceQPFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As Panel
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PrintTools As CheckBox
    ''' <summary>
    ''' When checked, the page-setup area Panel3 is 150 pixels high; when unchecked it shrinks to 5.
    ''' Of the paper-size choices, only Custom checks it.
    ''' </summary>
    Friend WithEvents PageSize As CheckBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents tancchk As CheckBox
    ''' <summary>
    ''' RefreshPrintBtn_Click tests these paper-size buttons in the order A4, Letter, A5, A5Letter,
    ''' A5VerticalBtn, Roll, and treats the case where none is checked as Custom.
    ''' </summary>
    Friend WithEvents LetterRadio As RadioButton
    Friend WithEvents A4Radio As RadioButton
    Friend WithEvents Panel14 As Panel
    Friend WithEvents A5Letter As RadioButton
    Friend WithEvents A5Btn As RadioButton
    Friend WithEvents Custom As RadioButton
    Friend WithEvents Roll As RadioButton

    ' Chek box to enable and diesable page setup
    '-------------------------------------------


    Private Sub PrintPageSizeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PrintPageSizeComboBox.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' The radio handlers and previewtimer all reach Button3_Click through this method.
    ''' </summary>
    Private Sub savebttn_Click(sender As Object, e As EventArgs) Handles savebttn.Click
        Button3_Click(sender, e)
    End Sub

    Private Sub PageSize_CheckedChanged(sender As Object, e As EventArgs) Handles PageSize.CheckedChanged
        If PageSize.Checked = True Then
            Panel3.Height = 150
        Else
            Panel3.Height = 5
        End If
    End Sub

    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs) Handles PrintTools.CheckedChanged
        If PrintTools.Checked = True Then
            ReportViewer3.ShowToolBar = True
        Else
            ReportViewer3.ShowToolBar = False
        End If
    End Sub

    Private Sub tancchk_CheckedChanged(sender As Object, e As EventArgs) Handles tancchk.CheckedChanged
        If tancchk.Checked = True Then
            Panel4.Visible = True
        Else
            Panel4.Visible = False
        End If
    End Sub

    Private Sub InvoiceFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Access depends on an exact, case-sensitive match of the label text on MdiMainFrm. Any
        ' other text, including an empty one, gets the message instead of the dialog.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            TransactionsPrintSettings.ShowDialog()
        Else
            MsgBox("Admin Only")

        End If
    End Sub
    Private Sub previewtimer_Tick(sender As Object, e As EventArgs) Handles previewtimer.Tick
        ' Refreshes the preview once, then stops, so the timer acts as a one-shot delay.
        savebttn_Click(sender, e)
        previewtimer.Enabled = False
    End Sub

    Private Sub EditContentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditContentsToolStripMenuItem.Click
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            TransactionsPrintSettings.ShowDialog()
        Else
            MsgBox("Admin Only")

        End If
    End Sub

    ''' <summary>
    ''' These handlers do not test Checked, so they run both when their button is cleared and when
    ''' it is selected. Switching from one size to another therefore runs two handlers and two
    ''' refreshes.
    ''' </summary>
    Private Sub A4Radio_CheckedChanged(sender As Object, e As EventArgs) Handles A4Radio.CheckedChanged

        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "A4"
        savebttn_Click(sender, e)
    End Sub

    Private Sub LetterRadio_CheckedChanged(sender As Object, e As EventArgs) Handles LetterRadio.CheckedChanged

        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "Letter"
        savebttn_Click(sender, e)
    End Sub

    Private Sub A5Btn_CheckedChanged(sender As Object, e As EventArgs) Handles A5Btn.CheckedChanged

        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "A5"
        savebttn_Click(sender, e)
    End Sub

    Private Sub A5Letter_CheckedChanged(sender As Object, e As EventArgs) Handles A5Letter.CheckedChanged
        PageSize.Checked = False

        PageSizeTemplateComboBox.Text = "A5 Letter"
        savebttn_Click(sender, e)

    End Sub

    Private Sub Roll_CheckedChanged(sender As Object, e As EventArgs) Handles Roll.CheckedChanged
        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "ThermalRoll"
        savebttn_Click(sender, e)
    End Sub

    Private Sub Custom_CheckedChanged(sender As Object, e As EventArgs) Handles Custom.CheckedChanged

        ' Custom is the only choice that expands Panel3, because it needs the size boxes the other
        ' choices fill in by themselves.
        PageSize.Checked = True
        PageSizeTemplateComboBox.Text = "Custom"
        savebttn_Click(sender, e)

    End Sub

    Private Sub A5VerticalBtn_CheckedChanged(sender As Object, e As EventArgs) Handles A5VerticalBtn.CheckedChanged
        PageSize.Checked = False
        PageSizeTemplateComboBox.Text = "A5 Vertical"
        savebttn_Click(sender, e)
    End Sub

    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        ' Fills the width and height boxes in inches for the chosen template. For example, "A5"
        ' gives 8.27 by 5.83, and "A5 Vertical" swaps these to 5.83 by 8.27.
        Dim size As String = PageSizeTemplateComboBox.Text

        If size = "A4" Then

            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"

        End If

        If size = "Letter" Then
            '215.9 279.4
            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"

        End If

        If size = "A5" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"


        End If

        If size = "A5 Vertical" Then
            PrintWidthTextBox.Text = "5.83"
            PrintHeightTextBox.Text = "8.27"


        End If

        If size = "A5 Letter" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.5"

        End If
        If size = "ThermalRoll" Then

            PrintWidthTextBox.Text = "3"
            PrintHeightTextBox.Text = "11"

        End If

        ' Custom, or any text not listed here, leaves both boxes unchanged, so values the user
        ' typed are kept.
        If size = "Custom" Then

        End If
    End Sub

    Private Sub loadbtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SavePrinter_Click(sender As Object, e As EventArgs) Handles SavePrinter.Click
        ' Only shows the message and hides the settings panel that SettingBtn_Click opens.
        MsgBox("Saved")
        Panel14.Visible = False
    End Sub

    Private Sub SecondPrintChk_CheckedChanged(sender As Object, e As EventArgs) Handles SecondPrintChk.CheckedChanged
        ' The second-printer selector is shown only while a second print is requested.
        ' RefreshPrintBtn_Click reads it only in that case.
        If SecondPrintChk.Checked = True Then
            DefaultPrinter2ComboBox.Visible = True
        Else
            DefaultPrinter2ComboBox.Visible = False
        End If
    End Sub

    Private Sub RefreshPrintBtn_Click(sender As Object, e As EventArgs) Handles RefreshPrintBtn.Click

        ' With no second print, the report goes once to the printer named in
        ' DefaultPrinterComboBox.
        If SecondPrintChk.Checked = False Then

            Dim localreport As LocalReport = Me.ReportViewer3.LocalReport
            Dim printername As String = DefaultPrinterComboBox.Text
            Dim papersize As String = ""
            Dim copies As Short = 1

            If A4Radio.Checked = True Then
                papersize = "A4"
            ElseIf LetterRadio.Checked = True Then
                papersize = "Letter"
            ElseIf A5Btn.Checked = True Then
                papersize = "A5"
            ElseIf A5Letter.Checked = True Then
                ' These names have no spaces ("A5Letter", "A5Vertical"), unlike the combo-box
                ' templates "A5 Letter" and "A5 Vertical".
                papersize = "A5Letter"
            ElseIf A5VerticalBtn.Checked = True Then
                papersize = "A5Vertical"
            ElseIf Roll.Checked = True Then
                papersize = "ThermalRoll"
            Else
                papersize = "Custom"
            End If

            ' A Custom choice sends nothing to any printer.
            If papersize = "Custom" Then
            Else
                ' The same 827 and 1169 are passed for every paper size, and the width and height
                ' boxes are not read. Each call prints one copy.
                print_microsoft_report(localreport, papersize, False, printername, 827, 1169, copies)
            End If
        End If
        ' With a second print, this block prints to the first printer and the next block prints to
        ' DefaultPrinter2ComboBox. For example, A5 with two printers makes two calls, both with
        ' "A5".
        If SecondPrintChk.Checked = True Then

            Dim localreport As LocalReport = Me.ReportViewer3.LocalReport
            Dim printername As String = DefaultPrinterComboBox.Text
            Dim papersize As String = ""
            Dim copies As Short = 1

            If A4Radio.Checked = True Then
                papersize = "A4"
            ElseIf LetterRadio.Checked = True Then
                papersize = "Letter"
            ElseIf A5Btn.Checked = True Then
                papersize = "A5"
            ElseIf A5Letter.Checked = True Then
                papersize = "A5Letter"
            ElseIf A5VerticalBtn.Checked = True Then
                papersize = "A5Vertical"
            ElseIf Roll.Checked = True Then
                papersize = "ThermalRoll"
            Else
                papersize = "Custom"
            End If

            If papersize = "Custom" Then
            Else
                print_microsoft_report(localreport, papersize, False, printername, 827, 1169, copies)
            End If
        End If
        If SecondPrintChk.Checked = True Then

            Dim localreport As LocalReport = Me.ReportViewer3.LocalReport
            Dim printername As String = DefaultPrinter2ComboBox.Text
            Dim papersize As String = ""
            Dim copies As Short = 1

            If A4Radio.Checked = True Then
                papersize = "A4"
            ElseIf LetterRadio.Checked = True Then
                papersize = "Letter"
            ElseIf A5Btn.Checked = True Then
                papersize = "A5"
            ElseIf A5Letter.Checked = True Then
                papersize = "A5Letter"
            ElseIf A5VerticalBtn.Checked = True Then
                papersize = "A5Vertical"
            ElseIf Roll.Checked = True Then
                papersize = "ThermalRoll"
            Else
                papersize = "Custom"
            End If

            If papersize = "Custom" Then
            Else
                print_microsoft_report(localreport, papersize, False, printername, 827, 1169, copies)
            End If
        End If
        ' Timers are stopped before closing, so none can tick later and start another print or
        ' preview on the closed form.
        AutoPrintClickTimer.Enabled = False
        PrintbtnenableTmr.Enabled = False
        previewtimer.Enabled = False
        Timer1.Enabled = False
        Me.Close()

        ' Clears all SQL client connection pools in the process, not just this form's.
        SqlClient.SqlConnection.ClearAllPools()
        ' "And" evaluates both sides. The voucher timer restarts only when the transaction form is
        ' shown and KOTfrm is hidden.
        If MainTransaction2.Visible = True And KOTfrm.Visible = False Then

            MainTransaction2.VoucherChaingeTimer.Enabled = True

        End If


    End Sub

    Private Sub SettingBtn_Click(sender As Object, e As EventArgs) Handles SettingBtn.Click
        Panel14.Visible = True
    End Sub

    Private Sub Closse_Click(sender As Object, e As EventArgs) Handles Closse.Click

        AutoPrintClickTimer.Enabled = False
        PrintbtnenableTmr.Enabled = False
        previewtimer.Enabled = False
        Timer1.Enabled = False
        Me.Close()

        SqlClient.SqlConnection.ClearAllPools()
        ' Unlike printing, closing ignores KOTfrm and restarts the voucher timer whenever
        ' MainTransaction2 is visible.
        If MainTransaction2.Visible = True Then

            MainTransaction2.VoucherChaingeTimer.Enabled = True
        End If

    End Sub

    Private Sub AutoPrintClickTimer_Tick(sender As Object, e As EventArgs) Handles AutoPrintClickTimer.Tick
        ' Prints automatically only when MainTransaction2 is not in design mode. The timer stops
        ' after its first tick either way.
        If MainTransaction2.DesignModeChk.Checked = False Then

            RefreshPrintBtn_Click(sender, e)
            AutoPrintClickTimer.Enabled = False
        Else
            AutoPrintClickTimer.Enabled = False

        End If
    End Sub

    Private Sub PrintbtnenableTmr_Tick(sender As Object, e As EventArgs) Handles PrintbtnenableTmr.Tick
        ' Re-enables the print button on the first tick, then stops.
        RefreshPrintBtn.Enabled = True
        PrintbtnenableTmr.Enabled = False
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub
End Class
