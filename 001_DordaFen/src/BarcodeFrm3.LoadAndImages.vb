' Drives a label window that prints barcodes and batch codes. On load it points each table adapter
' at the main form's connection string and fills the dataset. It then lists template files from
' two application subfolders in the combo boxes and preselects a barcode template named on the
' first line of Barcode.dll. Panel2's mouse handlers share the drag, mousex and mousey fields and
' move the window; MouseDown must come first to set the offset. The other handlers preview the
' Barcode1 metafile, save it at 300 DPI as TIFF or JPEG, reload the saved JPEG and write
' BarcodeImageTbl edits back to the database.
Imports QRCoder
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.IO
Imports System.Drawing
Imports System.Management
Imports System.Drawing.Imaging
Imports ZXing
Imports ZXing.Common
Imports ZXing.QrCode

Partial Public Class BarcodeFrm3
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Load gives this button an olive background.
    ''' </summary>
    Friend WithEvents BarcodePrint As System.Windows.Forms.Button
    Friend WithEvents BatchCodePrint As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReDesignTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportNewTemplatesFromStoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTemplatesFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PrintHeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintWidthTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Keeps the cursor's offset into the window fixed while dragging. For example, MouseDown at
    ''' screen point (500,300) with the window at (400,250) stores mousex=100 and mousey=50. Moving
    ''' to (600,320) then sets Left=500 and Top=270.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's distance from the window's top-left corner in screen coordinates, which
    ''' MouseMove subtracts on each move.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub


    ''' <summary>
    ''' Clearing the flag stops MouseMove from moving the window; Refresh repaints it at its final
    ''' place.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Each adapter gets its connection string before its Fill, because Fill connects with whatever
    ''' string is set. These fills come before any On Error statement, so an exception here is not
    ''' sent to the labels below.
    ''' </summary>
    Private Sub BarcodeFrm3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.BatchHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BatchHeadTableAdapter.Fill(Me.DordaFenDBDataSet.BatchHead)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        ''Fill ComboBox2 with Barcode templates
        On Error GoTo louDone
        ' With On Error GoTo louDone active, a missing Templates\Barcodes or Templates\BatchCodes
        ' folder makes GetFiles fail and jumps to louDone. The rest of the listing is skipped, and
        ' any combo box not yet reached keeps its old items.
        ComboBox2.Items.Clear()
        ' The template folders are read from the application folder, where the label prints
        ' read the templates and Barcode.dll below is read.
        Dim PathStringBarcode As String = My.Application.Info.DirectoryPath & "\Templates\Barcodes"
        Dim filesBarcode() = Directory.GetFiles(PathStringBarcode)
        Dim strFileNameBarcode As String

        For Each strFileNameBarcode In filesBarcode

            ' Only the name without extension is listed, so two files that differ only by
            ' extension both show as the same entry.
            ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(strFileNameBarcode))
        Next
        ''Fill ComboBox1 with BatchCodes templates
        ComboBox1.Items.Clear()
        Dim PathString As String = My.Application.Info.DirectoryPath & "\Templates\BatchCodes"
        Dim files() = Directory.GetFiles(PathString)
        Dim strFileName As String

        ' Batch-code templates are listed the same way as barcode templates, but from their own
        ' folder.
        For Each strFileName In files
            ComboBox1.Items.Add(Path.GetFileNameWithoutExtension(strFileName))
        Next
louDone:
        ' GoTo -1 clears an exception still active from the jump to louDone. Without it, the next
        ' handler would not catch a new error raised while the old one is still being handled.
        On Error GoTo -1
        On Error GoTo louDone2
        Dim DirPath As String
        DirPath = My.Application.Info.DirectoryPath
        ' Barcode.dll is read as plain text. Its first line becomes ComboBox2's text, which
        ' preselects a barcode template. If the file is missing or can't be opened, control goes
        ' to louDone2 and ComboBox2's text stays as it was.
        Dim FullPath = DirPath & "\Barcode.dll"
        Dim SR As IO.StreamReader ' For Reading
        SR = My.Computer.FileSystem.OpenTextFileReader(FullPath)
        ' Read Content of the Text Files :
        Dim SReader As String
        SReader = SR.ReadLine
        ComboBox2.Text = SReader

        SR.Close()
        ' End Reading :
louDone2:
        ' Every path through Load reaches these two lines, since both error labels fall through to
        ' here.
        ItemSearchModeComboBox.Text = "Item Name Search"
        BarcodePrint.BackColor = Color.Olive

    End Sub

    Private Sub ApplyDTE_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Clears the image and refreshes PictureBox1, then draws Barcode1's metafile at (10,10) on the
    ''' control surface through CreateGraphics. The drawing is not stored in the control, so the
    ''' next repaint of PictureBox1 erases it.
    ''' </summary>
    Private Sub cmdDisplayMetafile_Click(sender As Object, e As EventArgs) Handles cmdDisplayMetafile.Click

        Dim grfMeta As Imaging.Metafile
        grfMeta = Me.Barcode1.Picture

        Me.PictureBox1.Image = Nothing
        Dim objG As Graphics
        objG = Me.PictureBox1.CreateGraphics
        Me.PictureBox1.Refresh()

        objG.DrawImage(grfMeta, 10, 10)
        objG.Dispose()
        grfMeta = Nothing
        objG = Nothing
    End Sub
    Private Sub SaveTIFF300_Click(sender As Object, e As EventArgs) Handles SaveTIFF300.Click

        ' RefreshImage must follow the DPI change so that the saved file is rendered at 300 DPI.
        ' The relative file name is resolved against the current directory, and each save
        ' overwrites the last.
        Me.Barcode1.ResolutionCustomDPI = 300
        Me.Barcode1.RefreshImage()
        Me.Barcode1.SaveImageAs("SavedBarcode.Tiff", System.Drawing.Imaging.ImageFormat.Tiff)

    End Sub

    Private Sub SaveJPEG_Click(sender As Object, e As EventArgs) Handles SaveJPEG.Click

        ' Saves the same 300 DPI rendering as JPEG under the file name OpenSavedPic loads.
        Me.Barcode1.ResolutionCustomDPI = 300
        Me.Barcode1.RefreshImage()
        Me.Barcode1.SaveImageAs("SavedBarcode.Jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)

    End Sub

    Private Sub BarcodeImageTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BarcodeImageTblBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits, EndEdit pushes them into the current row, and
        ' UpdateAll then writes every changed table in the dataset. Changing this order can leave
        ' the last edit unsaved.
        Me.Validate()
        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub OpenSavedPic_Click(sender As Object, e As EventArgs) Handles OpenSavedPic.Click

        'How to retrieve the Directory name:
        Dim DirPath As String
        DirPath = My.Application.Info.DirectoryPath

        ' Looks in the application folder. The JPEG save writes to the current directory, so the
        ' file is found here only when the two folders are the same.
        Dim FullPath = IO.Path.Combine(DirPath, "SavedBarcode.Jpeg")
        ' FromFile throws if the file is absent, and no handler is set here. The file stays open
        ' for as long as PictureBox2 uses the image.
        PictureBox2.Image = System.Drawing.Image.FromFile(FullPath)
    End Sub

End Class
