' Batch-code label printing form: the user picks a page size, printer, quantity and report
' template, and ViewReport_Click saves those choices as one-line text files beside the executable
' before printing ReportViewer3's local report. That handler is the central path. It saves each
' non-empty setting, then either prints directly with a custom size or opens the viewer's print
' dialog. BatchLabelPrintTimer_Tick reuses it for unattended printing and hands control back to
' MainTransaction2. Template maintenance works on .rdlc files under Templates\BatchCodes named
' after ComboBox2's text, renaming them to .rdl while they are edited and copying them back
' afterwards. Status and errors are reported through MsgForm's default instance.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class BatchCodeFrm4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PrinerCombo, QtyTxt and RadioButton1 feed the custom print call in ViewReport_Click;
    ''' WithEvents lets Handles clauses bind to their events.
    ''' </summary>
    Friend WithEvents PrinerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents QtyTxt As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Its Tick handler triggers one unattended print and then disables the timer.
    ''' </summary>
    Friend WithEvents BatchLabelPrintTimer As Timer

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' Deleting the file before opening it with append set to True means it holds only this one
        ' line; an empty control leaves the previously saved value in place.
        If PageSizeTemplateComboBox.Text <> "" Then
            On Error GoTo L0
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\BarcodePageSize.dll"
            Dim DelFILE As String = sFileName
            If System.IO.File.Exists(DelFILE) = True Then
                System.IO.File.Delete(DelFILE)
            End If
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(sFileName, True)
            sw.WriteLine(PageSizeTemplateComboBox.Text)
            sw.Close()
L0:
            ' Reached both on success, where Err.Number is 0 and nothing is shown, and after a
            ' failure above, so a failed write reports once and the next setting is still tried.
            If Err.Number <> 0 Then ShowSettingsError(Err.Description)
            ' Clears the handled error; while an error is still active, the next block's On Error
            ' statement would not take effect.
            On Error GoTo -1
        End If

        If PrintWidthTextBox.Text <> "" Then
            On Error GoTo L1
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\BarcodeWidth.dll"
            Dim DelFILE As String = sFileName
            If System.IO.File.Exists(DelFILE) = True Then
                System.IO.File.Delete(DelFILE)
            End If
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(sFileName, True)
            sw.WriteLine(PrintWidthTextBox.Text)
            sw.Close()
L1:
            If Err.Number <> 0 Then ShowSettingsError(Err.Description)
            On Error GoTo -1

        End If
        If PrintHeightTextBox.Text <> "" Then
            On Error GoTo L2
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\BarcodeHeight.dll"
            Dim DelFILE As String = sFileName
            If System.IO.File.Exists(DelFILE) = True Then
                System.IO.File.Delete(DelFILE)
            End If
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(sFileName, True)
            sw.WriteLine(PrintHeightTextBox.Text)
            sw.Close()
L2:
            If Err.Number <> 0 Then ShowSettingsError(Err.Description)
            On Error GoTo -1

        End If
        If ComboBox2.Text <> "" Then
            On Error GoTo L3
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\BatchCodes.dll"
            Dim DelFILE As String = sFileName
            If System.IO.File.Exists(DelFILE) = True Then
                System.IO.File.Delete(DelFILE)
            End If
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(sFileName, True)
            sw.WriteLine(ComboBox2.Text)
            sw.Close()
L3:
            If Err.Number <> 0 Then ShowSettingsError(Err.Description)
            On Error GoTo -1

        End If
        ' PrinerCombo's text is the printer name passed to print_microsoft_report below, and it is
        ' saved in BarcodePrinter.dll.
        If PrinerCombo.Text <> "" Then
            On Error GoTo L4
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\BarcodePrinter.dll"
            Dim DelFILE As String = sFileName
            If System.IO.File.Exists(DelFILE) = True Then
                System.IO.File.Delete(DelFILE)
            End If
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(sFileName, True)
            sw.WriteLine(PrinerCombo.Text)
            sw.Close()

L4:
            If Err.Number <> 0 Then ShowSettingsError(Err.Description)
            On Error GoTo -1

        End If
        ' Turns error trapping off, so failures while printing are raised instead of skipped.
        On Error GoTo 0

        If RadioButton1.Checked = True Then 'CUSTOM
            ' Width and height are in inches and are passed multiplied by 100, so A4's 8.27 x
            ' 11.69 becomes 827 x 1169; Val turns non-numeric text into 0, and a quantity above
            ' 32767 makes CShort throw.
            print_microsoft_report(ReportViewer3.LocalReport, "Custom", False, PrinerCombo.Text, CInt(Val(PrintWidthTextBox.Text) * 100), CInt(Val(PrintHeightTextBox.Text) * 100), CShort(Val(QtyTxt.Text)))
        Else
            ' Any other choice leaves paper and printer selection to the viewer's standard print
            ' dialog.
            ReportViewer3.PrintDialog()
        End If

    End Sub

    ''' <summary>
    ''' Each call overwrites the shared label, so only the latest message stays visible.
    ''' </summary>
    Private Sub ShowSettingsError(ByVal message As String)
        MsgForm.MsgLabel.Text = "Settings could not be saved. " & message
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x, y) takes,
        ' so the menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' The selected template is edited in whatever program is associated with .rdl files: the .rdlc
    ''' is copied to .rdl and removed, the editor is started, and after it exits the .rdl is copied
    ''' back to .rdlc and removed. WaitForExit runs on the UI thread, so this form does not respond
    ''' until the editor closes.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdlc"
            Dim sFileName2 As String = fp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdl"
            ' UIOption.AllDialogs shows the user progress and overwrite prompts for the copy.
            FileIO.FileSystem.CopyFile(sFileName, sFileName2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim DelFILE As [String] = sFileName
            System.IO.File.Delete(DelFILE)
            Dim LeafName2 As String = sFileName2
            ' Process.Start returns without waiting for the editor to close, so the copy back below
            ' waits for the editor to exit first.
            Dim editor As System.Diagnostics.Process = System.Diagnostics.Process.Start(LeafName2)
            MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show."
            MsgForm.Show()
            MsgForm.TopMost = True

            If ComboBox2.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Select A Template"
                MsgForm.Show()
                MsgForm.TopMost = True

            Else
                ' Process.Start returns Nothing when no new process is started, such as when an
                ' already running program takes the file; the template then stays as .rdl until
                ' Refresh Template copies it back to .rdlc.
                If editor Is Nothing Then Exit Sub
                editor.WaitForExit()
                ' Error trapping starts only here, so it covers just the copy back and delete; a
                ' failure jumps to L0 and skips the rest.
                On Error GoTo L0
                Dim mp As String = My.Application.Info.DirectoryPath

                Dim sFileName3 As String = mp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdl"
                Dim sFileName4 As String = mp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sFileName3, sFileName4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                Dim DelFILE2 As [String] = sFileName3
                System.IO.File.Delete(DelFILE2)
L0:
            End If

        End If
    End Sub

    ''' <summary>
    ''' Hands the selected template name and a heading to TemplateCopyFrm, then closes this form.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy BatchCode Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes only the .rdlc file; on failure execution jumps to L0, so neither the success
    ''' message nor the Close runs.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            On Error GoTo L0
            Dim fp As String = My.Application.Info.DirectoryPath
            Dim sFileName As String = fp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdlc"
            Dim DelFILE As [String] = sFileName
            System.IO.File.Delete(DelFILE)
            MsgForm.MsgLabel.Text = "Successfully Deleted."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
L0:
        End If
    End Sub

    ''' <summary>
    ''' Restores a template left as .rdl, for instance after a redesign where no editor process was
    ''' returned, by copying it to .rdlc and deleting the .rdl; if the .rdl is missing the error
    ''' jumps to L0 and nothing changes.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            On Error GoTo L0
            Dim fp As String = My.Application.Info.DirectoryPath

            Dim sFileName As String = fp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdl"
            Dim sFileName2 As String = fp & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(sFileName, sFileName2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim DelFILE As [String] = sFileName
            System.IO.File.Delete(DelFILE)
L0:
        End If
    End Sub

    ''' <summary>
    ''' Opens TemplateImportFrm inside MdiMainFrm, labelled for batch codes, closes this form, and
    ''' empties every SqlClient connection pool.
    ''' </summary>
    Private Sub ImportTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplateToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "BatchCode"
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Preset sizes fill width and height in inches and lock both boxes; A5 is entered as 8.27 wide
    ''' by 5.83 high. Custom only unlocks the boxes and keeps the last values, and any other text
    ''' changes nothing.
    ''' </summary>
    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        If PageSizeTemplateComboBox.Text = "A4" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If

        If PageSizeTemplateComboBox.Text = "Letter" Then
            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If

        If PageSizeTemplateComboBox.Text = "A5" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If
        If PageSizeTemplateComboBox.Text = "Barcode 1.5 x 1" Then
            PrintWidthTextBox.Text = "1.5"
            PrintHeightTextBox.Text = "1"
            PrintWidthTextBox.Enabled = False
            PrintHeightTextBox.Enabled = False
        End If

        If PageSizeTemplateComboBox.Text = "Custom" Then
            PrintWidthTextBox.Enabled = True
            PrintHeightTextBox.Enabled = True
        End If

    End Sub

    Private Sub savebttn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 from the form's top-left corner to the form's full width and
    ''' height.
    ''' </summary>
    Private Sub BarcodeFrm4_Activated(sender As Object, e As EventArgs)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs) Handles PrintTools.CheckedChanged
        If PrintTools.Checked Then
            ReportViewer3.ShowToolBar = True
        Else
            ReportViewer3.ShowToolBar = False
        End If
    End Sub

    ''' <summary>
    ''' The timer is disabled after its first tick, so Button3_Click runs once each time Timer1 is
    ''' enabled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Button3_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the templates web page with the system's default handler for web addresses.
    ''' </summary>
    Private Sub DownloadTemplatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadTemplatesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://www.pos-vendor.example/batch-codes/")
    End Sub

    ''' <summary>
    ''' RadioButton1 and RadioButton2 show and hide Panel3; ViewReport_Click prints with the custom
    ''' settings only while RadioButton1 is checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs)
        Panel3.Visible = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs)
        Panel3.Visible = True
    End Sub

    ''' <summary>
    ''' Unattended print: it saves settings and prints through ViewReport_Click, closes this form,
    ''' then re-enables MainTransaction2's own BatchLabelPrintTimer and stops this one so the print
    ''' happens once.
    ''' </summary>
    Private Sub BatchLabelPrintTimer_Tick(sender As Object, e As EventArgs)
        ViewReport_Click(sender, e)
        Me.Close()
        MainTransaction2.BatchLabelPrintTimer.Enabled = True
        BatchLabelPrintTimer.Enabled = False
    End Sub
End Class
