' Handles the barcode label form's printing and template actions. Printing first saves the chosen
' page size, width, height, template and printer as one-line text files beside the executable. It
' then either prints the report viewer's local report directly with custom dimensions, or opens
' the viewer's print dialog. Template menu items move the selected template between its .rdlc and
' .rdl names under Templates\Barcodes, delete it, or hand off to the copy and import forms.
' Generating labels stamps production and expiry dates, saves the item row, then calls
' Button3_Click. Two timers run one-shot actions.
Imports Microsoft.Reporting.WinForms

Partial Public Class BarcodeFrm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ViewReport_Click prints this viewer's LocalReport, and PrintTools toggles its toolbar.
    ''' </summary>
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PageSizeTemplateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PrintTools As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Persists each non-empty setting to its own file, then prints. Blank fields leave their
    ''' earlier saved file untouched.
    ''' </summary>
    Private Sub ViewReport_Click(sender As Object, e As EventArgs)
        If PageSizeTemplateComboBox.Text <> "" Then
            ' If any step in this block fails, control jumps to label 10, skipping the rest of
            ' this block but still running the later ones.
            On Error GoTo 10
            Dim InfoDir As String = My.Application.Info.DirectoryPath
            Dim path As String = InfoDir + "\BarcodePageSize.dll"
            Dim nomFichier As String = path
            ' Deleting before opening in append mode leaves the file holding only the line written
            ' below, not a growing history.
            If IO.File.Exists(nomFichier) Then
                IO.File.Delete(nomFichier)
            End If
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writer.WriteLine(PageSizeTemplateComboBox.Text)
            writer.Close()
10:
        End If
        If PrintWidthTextBox.Text <> "" Then
            ' Clears any error state left by the previous block so that the new handler to label
            ' 11 takes effect; the later blocks repeat this pattern.
            On Error GoTo -1
            On Error GoTo 11
            Dim InfoDir As String = My.Application.Info.DirectoryPath
            Dim path As String = InfoDir + "\BarcodeWidth.dll"
            Dim nomFichier As String = path
            If IO.File.Exists(nomFichier) Then
                IO.File.Delete(nomFichier)
            End If
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writer.WriteLine(PrintWidthTextBox.Text)
            writer.Close()
11:
        End If
        If PrintHeightTextBox.Text <> "" Then
            On Error GoTo -1
            On Error GoTo 12
            Dim InfoDir As String = My.Application.Info.DirectoryPath
            Dim path As String = InfoDir + "\BarcodeHeight.dll"
            Dim nomFichier As String = path
            If IO.File.Exists(nomFichier) Then
                IO.File.Delete(nomFichier)
            End If
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writer.WriteLine(PrintHeightTextBox.Text)
            writer.Close()
12:
        End If
        If ComboBox2.Text <> "" Then
            On Error GoTo -1
            On Error GoTo 13
            Dim InfoDir As String = My.Application.Info.DirectoryPath
            Dim path As String = InfoDir + "\Barcode.dll"
            Dim nomFichier As String = path
            If IO.File.Exists(nomFichier) Then
                IO.File.Delete(nomFichier)
            End If
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writer.WriteLine(ComboBox2.Text)
            writer.Close()
13:
        End If
        If PrinerCombo.Text <> "" Then
            On Error GoTo -1
            On Error GoTo 25
            Dim InfoDir As String = My.Application.Info.DirectoryPath
            Dim path As String = InfoDir + "\BarcodePrinter.dll"
            Dim nomFichier As String = path
            If IO.File.Exists(nomFichier) Then
                IO.File.Delete(nomFichier)
            End If
            Dim writer As System.IO.StreamWriter
            writer = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writer.WriteLine(PrinerCombo.Text)
            writer.Close()
25:
        End If
        ' Direct printing happens only when RadioButton1 is checked; otherwise the user picks
        ' printer and size in the viewer's own dialog.
        If RadioButton1.Checked = True Then
            ' Sizes are scaled by 100, so the A4 preset of 8.27 by 11.69 passes 827 and 1169. Val
            ' returns 0 for blank or non-numeric text, so an empty quantity passes 0.
            Call print_microsoft_report(ReportViewer3.LocalReport, "Custom", False, PrinerCombo.Text, CInt(Val(PrintWidthTextBox.Text) * 100), CInt(Val(PrintHeightTextBox.Text) * 100), CShort(Val(QtyTxt.Text)))
        Else
            ReportViewer3.PrintDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the template menu at the current mouse position rather than anchored to the link.
    ''' </summary>
    Private Sub MoreTemplate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Renames the template to .rdl by copying and deleting, then opens it with the program
    ''' associated with that extension.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Dim InfoDir As String = My.Application.Info.DirectoryPath
        Dim path As String = InfoDir & "\Templates\Barcodes\" & ComboBox2.Text & ".rdlc"
        Dim newppath As String = InfoDir & "\Templates\Barcodes\" & ComboBox2.Text & ".rdl"
        ' AllDialogs shows the copy progress and any error prompts. DoNothing makes a user cancel
        ' return quietly instead of throwing.
        FileIO.FileSystem.CopyFile(path, newppath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim nomFichier As String = path
        IO.File.Delete(nomFichier)
        Dim mypath As String = newppath
        ' Process.Start returns once the program is launched and does not wait for editing to
        ' finish.
        Process.Start(mypath)
        MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show."
        MsgForm.Show()
        MsgForm.TopMost = True
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' From here, the same rename runs in reverse, from .rdl back to .rdlc. Any failure jumps
        ' to label 95 and ends the method silently.
        On Error GoTo 95
        Dim InfoDir2 As String = My.Application.Info.DirectoryPath
        Dim path2 As String = InfoDir2 & "\Templates\Barcodes\" & ComboBox2.Text & ".rdl"
        Dim newppath2 As String = InfoDir2 & "\Templates\Barcodes\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(path2, newppath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim nomFichier2 As String = path2
        IO.File.Delete(nomFichier2)
95:
    End Sub

    ''' <summary>
    ''' Passes the current template name to the copy form, then closes this form.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        TemplateCopyFrm.TittleHead.Text = "Copy Barcode Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' If the delete fails, control jumps to label 344, so neither the success message nor the
        ' form close happens.
        On Error GoTo 344
        Dim InfoDir As String = My.Application.Info.DirectoryPath
        Dim path As String = InfoDir & "\Templates\Barcodes\" & ComboBox2.Text & ".rdlc"
        Dim nomFichier As String = path
        IO.File.Delete(nomFichier)
        MsgForm.MsgLabel.Text = "Successfully Deleted."
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()
344:
    End Sub

    ''' <summary>
    ''' Restores a template left as .rdl back to .rdlc, the same reverse step that the redesign
    ''' action ends with. Errors, such as no .rdl existing, are swallowed.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        On Error GoTo 345
        Dim InfoDir As String = My.Application.Info.DirectoryPath
        Dim path As String = InfoDir & "\Templates\Barcodes\" & ComboBox2.Text & ".rdl"
        Dim newppath As String = InfoDir & "\Templates\Barcodes\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(path, newppath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim nomFichier As String = path
        IO.File.Delete(nomFichier)
345:
    End Sub

    ''' <summary>
    ''' The import form is shown inside the main MDI window and is told it is importing barcode
    ''' templates.
    ''' </summary>
    Private Sub ImportTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Barcode"
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each preset fills in width and height in inches and locks both boxes. Custom unlocks them
    ''' but keeps whatever values they hold, and any other text changes nothing.
    ''' </summary>
    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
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

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stretches the rectangle to the form's full size every time the form is activated, so it
    ''' follows resizes made while the form was inactive.
    ''' </summary>
    Private Sub BarcodeFrm4_Activated(sender As Object, e As EventArgs)


        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs)
        If PrintTools.Checked = True Then
            ReportViewer3.ShowToolBar = True
        Else
            ReportViewer3.ShowToolBar = False
        End If
    End Sub

    ''' <summary>
    ''' Runs Button3_Click once and then disables itself, so it fires one time per enable.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
        Button3_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub DownloadTemplatesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("https://vendor.example/barcode-templates/")
    End Sub

    ''' <summary>
    ''' Dates are stamped only when a shelf-life day count is given. For example, "30" sets expiry
    ''' 30 days after now. Non-numeric text gives 0, so expiry equals the production date.
    ''' </summary>
    Private Sub genrate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genrate.Click
        If (DaysTxt.Text <> "") Then
            ProductionDateDateTimePicker.Value = Date.Now

            Dim days As Integer = CInt(Val(DaysTxt.Text))
            ExpiryDateDateTimePicker.Value = ProductionDateDateTimePicker.Value.AddDays(days)


            ' Validate commits the pending control edit, EndEdit pushes it into the bound row, and
            ' Update writes the changed rows of DordaFenDBDataSet to the database. This runs in
            ' both branches.
            Me.Validate()
            Me.ItemHeadTblBindingSource.EndEdit()
            Me.ItemHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

        Else
            Me.Validate()
            Me.ItemHeadTblBindingSource.EndEdit()
            Me.ItemHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Runs after saving, so Button3_Click sees the updated row and dates.
        Button3_Click(sender, e)
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' CheckBox1 shows or hides Panel2.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The radio pair shows Panel3 only while RadioButton1, which selects direct printing, is
    ''' chosen.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Panel3.Visible = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Panel3.Visible = True
    End Sub

    ''' <summary>
    ''' Prints with the saved settings, closes this form, and re-arms the main transaction form's
    ''' timer so that it can trigger the next label job. It then stops its own timer so it fires
    ''' once.
    ''' </summary>
    Private Sub LabelPrintTimer_Tick(sender As Object, e As EventArgs) Handles LabelPrintTimer.Tick
        ViewReport_Click(sender, e)
        Me.Close()
        MainTransaction2.LabelPrintTimer.Enabled = True
        LabelPrintTimer.Enabled = False
    End Sub
End Class
