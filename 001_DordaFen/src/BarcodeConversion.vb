' Manages the report templates and print settings for the conversion barcode form. Each template
' is an .rdlc file under Templates\ConversionBarcodes beside the executable, and the name typed or
' picked in ComboBox2 selects it. The ContextMenuStrip1 items handle the templates. Some rename a
' template between .rdlc and .rdl by copying it and then deleting the source. One deletes a
' template, and others pass control to the copy or import forms and close this one. The page-size
' list fills the width and height boxes in inches. Outcomes are reported through MsgForm, which is
' shown topmost.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports QRCoder
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class BarcodeConversion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its toolbar visibility follows the PrintTools checkbox.
    ''' </summary>
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PageSizeTemplateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PrintTools As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Fires one time: the tick handler disables it after its first run.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' Opens the menu at the cursor's screen position, so it appears where the link was
        ' clicked.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        ' Stops an empty name, which would otherwise build the path
        ' "...\ConversionBarcodes\.rdlc".
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Dim dpath As String = My.Application.Info.DirectoryPath
        Dim ImageSource As String
        Dim ImageDestination As String
        ImageSource = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdlc"
        ImageDestination = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdl"
        ' AllDialogs shows the progress and error dialogs, and DoNothing makes a user cancel
        ' return quietly instead of throwing.
        FileIO.FileSystem.CopyFile(ImageSource, ImageDestination, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim File_path5 As String = ImageSource
        ' Deleting the .rdlc leaves only the .rdl copy, which Process.Start then opens in whatever
        ' program is associated with that extension.
        File.Delete(File_path5)
        Dim File_path6 As String = ImageDestination
        ' Process.Start returns at once and does not wait for the editing program to close.
        Process.Start(File_path6)
        MsgForm.MsgLabel.Text = "After finish editing, " + vbCrLf + "    1) Select one of another template and click to show." + vbCrLf + "    2) Select new designed template and click to show."
        MsgForm.Show()
        MsgForm.TopMost = True
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' From here on, any runtime error jumps to label 10 and leaves the method without a
        ' message.
        On Error GoTo 10
        Dim dpath2 As String = My.Application.Info.DirectoryPath
        Dim ImageSource2 As String
        Dim ImageDestination2 As String
        ' The file is renamed back by copying .rdl to .rdlc and deleting the .rdl. For a template
        ' named Shelf, Shelf.rdlc becomes Shelf.rdl, is opened, and then becomes Shelf.rdlc again.
        ImageSource2 = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdl"
        ImageDestination2 = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdlc"
        FileIO.FileSystem.CopyFile(ImageSource2, ImageDestination2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim File_path3 As String = ImageSource2
        File.Delete(File_path3)
10:     Exit Sub
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy CBarcode Templates"
        ' Passes the selected template name to the copy form before this form closes.
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()

    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' If the delete fails, control jumps to label 7. That skips the success message and the
        ' Close, so the form stays open.
        On Error GoTo 7
        Dim dpath As String = My.Application.Info.DirectoryPath
        Dim ImageDestination As String
        ImageDestination = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdlc"
        Dim File_path As String = ImageDestination
        File.Delete(File_path)
        MsgForm.MsgLabel.Text = "Successfully Deleted."
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()

7:


    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Turns a remaining .rdl back into .rdlc. If no .rdl exists, the copy throws and label 3
        ' ends the method quietly.
        On Error GoTo 3
        Dim dpath As String = My.Application.Info.DirectoryPath
        Dim ImageSource As String
        Dim ImageDestination As String
        ImageSource = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdl"
        ImageDestination = dpath + "\Templates\ConversionBarcodes\" + ComboBox2.Text + ".rdlc"
        FileIO.FileSystem.CopyFile(ImageSource, ImageDestination, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim File_path As String = ImageSource
        File.Delete(File_path)
3:         Exit Sub

    End Sub

    Private Sub ImportTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplateToolStripMenuItem.Click
        ' The import form opens as an MDI child of MdiMainFrm, and its heading is set to CBarcode
        ' after it is shown.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "CBarcode"
        Me.Close()
    End Sub

    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        ' Sizes are in inches. Each check is independent, so any text not matched here leaves both
        ' the values and their enabled state unchanged.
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
            ' A5 is entered with its long edge, 8.27, as the width and 5.83 as the height.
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
        ' Custom only unlocks the boxes and keeps the values the previous size left in them.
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

    Private Sub BarcodeFrm4_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so the rectangle is refitted to cover
        ' the form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs) Handles PrintTools.CheckedChanged
        If PrintTools.Checked = True Then
            ReportViewer3.ShowToolBar = True
        Else
            ReportViewer3.ShowToolBar = False
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs Button3_Click from the timer one time. Disabling the timer afterwards stops it from
        ' repeating.
        Button3_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub DownloadTemplatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadTemplatesToolStripMenuItem.Click
        ' Opens the template download page in the default web browser.
        Process.Start("https://posvendor.example/barcode-templates/")
    End Sub
End Class
