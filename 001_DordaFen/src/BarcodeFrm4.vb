' Sets up a barcode label print form. On load it points each table adapter at the connection
' string held on the main MDI form, fills the batch, barcode image, item and company tables, and
' narrows the item and company views to the current item code and branch. It then stores the
' item's retail price plus tax, lists the report templates and installed printers, and restores
' the last template, page size, custom width and height, and printer from one-line text files
' beside the executable. Button3 writes the page size, width, height and template name back to
' those files, applies a zero-margin custom paper size to ReportViewer3, loads the chosen template
' and shows it in print layout. The files are the state the two share: Load reads what Button3
' last wrote, and it restores the width and height only when the saved page size is Custom.
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class BarcodeFrm4
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemRetailPlusTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemSaleRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemSalesVatPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemSGSTPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemCGSTPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemRetailPlusTaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpiryDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProductionDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents genrate As System.Windows.Forms.Button
    Friend WithEvents DaysTxt As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents QtyTxt As System.Windows.Forms.TextBox
    Friend WithEvents PrinerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelPrintTimer As System.Windows.Forms.Timer

    ' dragging functions
    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Runs only between mouse-down and mouse-up. It places the form so the cursor keeps the
        ' same offset from the form's top-left corner that was recorded on mouse-down, so the form
        ' follows the cursor without jumping.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        drag = True  ''''''''''''''''''''' for poping form Dragging
        ' Stores the cursor's distance from the form's left and top edges in screen coordinates,
        ' which MouseMove subtracts to find the new position.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Ends dragging, so later mouse moves leave the form where it is.
        drag = False
        Me.Refresh()

    End Sub


    Private Sub BarcodeFrm4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string from the main form's text box before its Fill,
        ' so all four tables are read from the same database.
        Me.BatchHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BatchHeadTableAdapter.Fill(Me.DordaFenDBDataSet.BatchHead)
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        ' Single quotes are doubled so a code or branch name that contains a quote stays one
        ' literal inside the filter expression.
        Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & Replace(ItemCodeTxt.Text, "'", "''") & "'"
        Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & Replace(MdiMainFrm.branchlbl.Text, "'", "''") & "'"

        ''''''''''' retail plus tax Calculation
        Dim PerTax As String
        Dim SummTax As String
        ' The sum is stored in a String, and Val turns it back into a number on the next line. For
        ' example, VAT 5, SGST 9 and CGST 9 give 23, and a sale rate of 200 gives a tax of 200 *
        ' 23 / 100 = 46, so the stored retail plus tax is 246.
        PerTax = Val(ItemSalesVatPerTextBox.Text) + Val(ItemSGSTPerTextBox.Text) + Val(ItemCGSTPerTextBox.Text)
        SummTax = Val(ItemSaleRateTextBox.Text) * Val(PerTax) / 100
        ' The item filter must leave a current row (the binding source's: Mono's grid has none
        ' before it is shown). This runs before any On Error handler, so a failure here is not
        ' caught by the labels below.
        ItemHeadTblBindingSource.Current("ItemRetailPlusTax") = (Val(ItemSaleRateTextBox.Text) + Val(SummTax))
        '''''''''''''''''Barcode Style load'''''''''''''''''''''''''''''
On Error GoTo L0
        Me.ComboBox2.Items.Clear()
        ' The template list comes from the program's folder, where Button3 reads the template. Each
        ' file name without its extension becomes a choice that Button3 later turns back into a
        ' .rdlc path.
        Dim folderPath As String = My.Application.Info.DirectoryPath & "\Templates\Barcodes"
        ' If the folder is missing, GetFiles throws, control jumps to L0, and the template list
        ' stays empty.
        For Each strFile As String In System.IO.Directory.GetFiles(folderPath)
            ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(strFile))
        Next
L0:
        ' Clears the error that may have been handled above, so the next On Error GoTo can catch a
        ' new error.
        On Error GoTo -1
        ''''''''''''''''''''''' printer settingts ''''''''''''''''''''''''''''''

        ' Populate the ComboBox with the list of printers available for this computer
        ' Clear the ComboBox.
        PrinerCombo.Items.Clear()
        For Each printerName As String In PrinterSettings.InstalledPrinters
            PrinerCombo.Items.Add(printerName)
        Next

        ''''''''''''''''''' Barcode style''''''''''''''
On Error GoTo L1
        Dim currentFolderPath As String = My.Application.Info.DirectoryPath
        Dim FullFilePath As String = currentFolderPath & "\Barcode.dll"
        ' Only the first line of the file is used. Because ComboBox2.Text is set directly, the
        ' saved name shows even if it is not among the listed files.
        Dim myFileReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FullFilePath)
        Dim textLine As String = myFileReader.ReadLine()
        ComboBox2.Text = textLine
        myFileReader.Close()
L1:
        On Error GoTo -1
        '''''''''''''''''''''' printer page size'''''''''''''''''''''''''''''
On Error GoTo L2
        Dim currentFolderPath2 As String = My.Application.Info.DirectoryPath
        Dim Fullfilepath2 As String = currentFolderPath2 & "\BarcodePageSize.dll"

        ' If the file is missing or unreadable, control skips to L2 and the page size combo keeps
        ' its previous text.
        Dim myFileReader2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(Fullfilepath2)
        Dim textline2 As String = myFileReader2.ReadLine()
        PageSizeTemplateComboBox.Text = textline2
        myFileReader2.Close()
L2:
        On Error GoTo -1

        ' The width and height are read only after the page size, because this test uses the value
        ' just restored from BarcodePageSize.dll.
        If PageSizeTemplateComboBox.Text = "Custom" Then
On Error GoTo L3
            Dim currentFolderPath3 As String = My.Application.Info.DirectoryPath
            Dim Fullfilepath3 As String = currentFolderPath3 & "\BarcodeWidth.dll"

            Dim myFileReader3 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(Fullfilepath3)
            Dim textline3 As String = myFileReader3.ReadLine()
            PrintWidthTextBox.Text = textline3
            myFileReader3.Close()
L3:
            On Error GoTo -1
On Error GoTo L4
            Dim currentFolderPath4 As String = My.Application.Info.DirectoryPath
            Dim Fullfilepath4 As String = currentFolderPath4 & "\BarcodeHeight.dll"

            ' Same pattern as the width: the first line of the file goes into the text box, and a
            ' failure skips to L4 without changing the box.
            Dim myFileReader4 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(Fullfilepath4)
            Dim textline4 As String = myFileReader4.ReadLine()
            PrintHeightTextBox.Text = textline4
            myFileReader4.Close()
L4:
            On Error GoTo -1

        End If
On Error GoTo L5
        Dim currentFolderPath5 As String = My.Application.Info.DirectoryPath
        Dim Fullfilepath5 As String = currentFolderPath5 & "\BarcodePrinter.dll"

        ' Restores the printer name chosen earlier. Button3 does not write this file.
        Dim myFileReader5 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(Fullfilepath5)
        Dim textline5 As String = myFileReader5.ReadLine()
        PrinerCombo.Text = textline5
        myFileReader5.Close()
L5:
    End Sub

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        ' Validate commits any edit still in the focused control, and EndEdit pushes the current
        ' company row into the dataset. Only then does UpdateAll write the changed rows of every
        ' table back to the database.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' If either size box is empty, nothing is saved and the report is not reloaded.
        If PrintWidthTextBox.Text = "" Or PrintHeightTextBox.Text = "" Then
            Exit Sub
        End If

        '''''' save template''''''''''''''''''''''''
On Error GoTo L0
        Dim currentFolderPath2 As String = My.Application.Info.DirectoryPath
        Dim Fullfilepath2 As String = currentFolderPath2 & "\BarcodePageSize.dll"
        ' The old file is deleted first, so opening it in append mode creates a new file, and it
        ' holds exactly the one line that Load later reads back.
        If File.Exists(Fullfilepath2) Then
            File.Delete(Fullfilepath2)
        End If

        Dim myFileWriter2 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Fullfilepath2, True)

        myFileWriter2.WriteLine(PageSizeTemplateComboBox.Text)
        myFileWriter2.Close()
L0:

'''''''''''''''''''''''' save width'''''''''''''''''''''''''''''''''''''''''''''''
        On Error GoTo -1
On Error GoTo L1
        Dim currentFolderPath3 As String = My.Application.Info.DirectoryPath
        Dim Fullfilepath3 As String = currentFolderPath3 & "\BarcodeWidth.dll"
        If File.Exists(Fullfilepath3) Then
            File.Delete(Fullfilepath3)
        End If

        ' Same delete-then-append pattern, so BarcodeWidth.dll holds only the width that is in the
        ' text box now.
        Dim myFileWriter3 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Fullfilepath3, True)

        myFileWriter3.WriteLine(PrintWidthTextBox.Text)
        myFileWriter3.Close()
L1:

        '''''''''''''''''''''''''''''''''''''''' save height'''''''''''''''''''''''''''''''''''''''''
        On Error GoTo -1
On Error GoTo L2
        Dim currentFolderPath4 As String = My.Application.Info.DirectoryPath
        Dim Fullfilepath4 As String = currentFolderPath4 & "\BarcodeHeight.dll"
        If File.Exists(Fullfilepath4) Then
            File.Delete(Fullfilepath4)
        End If

        ' Same pattern for the height, which Load restores only when the saved page size is
        ' Custom.
        Dim myFileWriter4 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Fullfilepath4, True)

        myFileWriter4.WriteLine(PrintHeightTextBox.Text)
        myFileWriter4.Close()
L2:

        ''''''''''''''''
        Dim Pwidth As String = Val(PrintWidthTextBox.Text) * 100 '''' page width size and height
        Dim Pheight As String = Val(PrintHeightTextBox.Text) * 100
        Dim ps As New PageSettings

        ' Zero margins let the label layout use the whole custom page.
        ps.Margins = New Margins(0, 0, 0, 0)
        ps.PaperSize = New PaperSize("Custom", CInt(Pwidth), CInt(Pheight))
        Me.ReportViewer3.SetPageSettings(ps)

        '>>>>>>>>>>>>>>>>>>>>> save Template<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        On Error GoTo -1
On Error GoTo L3
        Dim currentFolderPath As String = My.Application.Info.DirectoryPath
        ' The template name is saved after the page settings are applied, and it uses the same
        ' single-line file format that Load reads into ComboBox2.
        Dim Fullfilepath As String = currentFolderPath & "\Barcode.dll"
        If File.Exists(Fullfilepath) Then
            File.Delete(Fullfilepath)
        End If

        Dim myFileWriter1 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Fullfilepath, True)

        myFileWriter1.WriteLine(ComboBox2.Text)
        myFileWriter1.Close()
L3:

        ' The name must match a file listed in ComboBox2.
        Me.ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Barcodes\" & ComboBox2.Text & ".rdlc"

        ' The report is refreshed after the path is set, so the viewer loads the newly chosen
        ' template. Print layout then shows it on pages of the custom size set above.
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)

        Me.BackColor = Color.Gray

    End Sub

End Class
