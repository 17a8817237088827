' Drives label printing on the barcode form. The user picks an item from the item or batch lists
' (TabPage3) or a transaction row loaded by voucher (TabPage4), chooses a template and an optional
' label size, and then clicks Button3 for barcodes or Button1 for batch codes. That click prepares
' the data and starts Timer1, whose ticks walk a five-step sequence ending in
' BarcodeToDBBtn_Click. That method saves PictureBox2's image into BarcodeImageTbl and points
' ReportViewer3 at the chosen .rdlc template with filters for the selected item. Label5 carries
' the chosen mode ("Barcode" or "BatchCode") between these handlers, and the last template name
' and label size are kept as one-line text files in the application folder.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Partial Public Class BarcodeFrm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 4 of Timer1's sequence. It adds one BarcodeImageTbl row through the binding source,
    ''' places PictureBox2's image in BarcodePICPictureBox, and commits with Validate, EndEdit and
    ''' UpdateAll. It then refills the table so the report reads the saved row. Button3 and Button1
    ''' delete every BarcodeImageTbl row before starting the timer, so this image is left as the
    ''' only row unless something else writes to the table in between.
    ''' </summary>
    Private Sub BarcodeToDBBtn_Click(sender As Object, e As EventArgs) Handles BarcodeToDBBtn.Click
        ' The connection string is taken from MdiMainFrm's DTConText at each use rather than
        ' stored on this form.
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)

        ' AddNew opens a pending row; Validate and EndEdit push the bound controls' values,
        ' including the image just placed in BarcodePICPictureBox, into that row before UpdateAll
        ' writes it.
        Me.BarcodeImageTblBindingSource.AddNew()
        Me.BarcodePICPictureBox.Image = PictureBox2.Image
        Me.Validate()
        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        ' Limits company rows to the branch shown in MdiMainFrm's branchlbl.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"

        ' On the item tab the filter keys come from the text boxes, and Label5 decides the
        ' template. "Barcode" loads ComboBox2's name from Templates\Barcodes, and "BatchCode"
        ' loads ComboBox1's name from Templates\BatchCodes. Example: Label5 "Barcode" with
        ' ComboBox2 "Small" loads Templates\Barcodes\Small.rdlc under the program folder.
        If TabPage3.Visible = True Then
            Dim ItemBarcode As String
            Dim ItemCode As String
            Dim BatchCode As String
            ItemBarcode = ItemBarcodeTextBox.Text
            ItemCode = ItemCodeTextBox.Text
            BatchCode = BatchCodeTextBox.Text

            If Label5.Text = "Barcode" Then
                ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & ItemBarcode & "'"
                ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Barcodes\" + ComboBox2.Text + ".rdlc"
            End If

            If Label5.Text = "BatchCode" Then
                ItemHeadTblBindingSource.Filter = "ItemCode = '" & ItemCode & "'"
                BatchHeadBindingSource.Filter = "BatchCode = '" & BatchCode & "'"
                ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\BatchCodes\" + ComboBox1.Text + ".rdlc"
            End If
        End If
        ' On the transactions tab the current grid row supplies the keys: column 18 the barcode,
        ' 17 the item code and 24 the batch code. These are the same columns Button3 and Button1
        ' read when filling txtDataToEncode.
        If Label5.Text = "Barcode" Then
            If TabPage4.Visible = True Then
                Dim barcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
                Dim itemcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                If Label5.Text = "Barcode" Then
                    ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & barcode & "'"
                    ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Barcodes\" + ComboBox2.Text + ".rdlc"
                End If
            End If
        End If

        If Label5.Text = "BatchCode" Then
            If TabPage4.Visible = True Then
                Dim barcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
                Dim itemcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                Dim batchcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
                If Label5.Text = "Barcode" Then
                    ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & barcode & "'"
                    ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Barcodes\" + ComboBox2.Text + ".rdlc"
                End If
                If Label5.Text = "BatchCode" Then
                    ItemHeadTblBindingSource.Filter = "ItemCode = '" & itemcode & "'"
                    BatchHeadBindingSource.Filter = "BatchCode = '" & batchcode & "'"
                    ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\BatchCodes\" + ComboBox1.Text + ".rdlc"
                End If
            End If
        End If

        ' RefreshReport renders with the path and filters just set. PrintLayout shows the page as
        ' it will print, using the custom paper size from SetPageSettings when one was given.
        ReportViewer3.RefreshReport()
        ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub


    ''' <summary>
    ''' Puts focus in SearchText2, whose TextChanged handler applies the search mode just chosen.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        SearchText2.Focus()
    End Sub

    Private Sub txtDataToEncode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDataToEncode.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the viewer's print dialog; Timer1_Tick keeps this button disabled from step 1 until
    ''' step 5.
    ''' </summary>
    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ReportViewer3.PrintDialog()
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole form from its top-left corner each time the form is
    ''' activated.
    ''' </summary>
    Private Sub BarcodeFrm3_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Closes the form and then clears all SqlClient connection pools, so idle pooled connections
    ''' used by this form's adapters and commands are discarded.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
        SqlConnection.ClearAllPools()

    End Sub

    ''' <summary>
    ''' Runs the print sequence one stage per tick, using CountLBL's text as the step counter. Val
    ''' reads the text as a number and the sum is written back. Steps 1 to 4 call
    ''' cmdDisplayMetafile_Click, SaveJPEG_Click, OpenSavedPic_Click and BarcodeToDBBtn_Click in
    ''' that order. Example: starting from "0", the fourth tick shows "4" and saves the image to
    ''' BarcodeImageTbl.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CountLBL.Text = Val(CountLBL.Text) + 1

        ' The counter is compared as text, so it must hold a whole number; a non-numeric label
        ' reads as 0 under Val and restarts the count at 1.
        If CountLBL.Text = "1" Then
            ViewReport.Enabled = 0
            cmdDisplayMetafile_Click(sender, e)
        End If
        If CountLBL.Text = "2" Then
            SaveJPEG_Click(sender, e)
        End If
        If CountLBL.Text = "3" Then
            OpenSavedPic_Click(sender, e)
        End If
        If CountLBL.Text = "4" Then
            BarcodeToDBBtn_Click(sender, e)

        End If

        ' Step 5 resets the counter, stops the timer and re-enables the buttons disabled by step
        ' 1, Button3 and Button1, so another print can begin.
        If CountLBL.Text = "5" Then
            CountLBL.Text = 0
            Timer1.Enabled = 0
            ViewReport.Enabled = 1
            Button3.Enabled = 1 'Barcode Print
            Button1.Enabled = 1 'BatchCode Print
        End If

    End Sub

    ''' <summary>
    ''' Loads one voucher's transactions into TransactionsTBLDataGridView. Rows are matched by the
    ''' invoice number in VcNoTxt, the current branch and the voucher name in ComboBox3, all passed
    ''' as parameters. Any error jumps to L0 and leaves the grid as it was.
    ''' </summary>
    Private Sub LoadBtn_Click(sender As Object, e As EventArgs) Handles LoadBtn.Click
        On Error GoTo L0
        ' Persist Security Info=True keeps any password in the connection string readable after
        ' Open. A still-open con1 is closed first so Open does not fail on an open connection.
        con1.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
        If con1.State = ConnectionState.Open Then
            con1.Close()
        End If
        con1.Open()
        ' CreateCommand returns a new command on each click, so the three parameters go into an
        ' empty collection.
        cmd1 = con1.CreateCommand
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = "SELECT * FROM TransactionsTBL where MInvNo = @MInvNo and MBranch = @MBranch and MVoucherName = @MVoucherName"
        cmd1.Parameters.AddWithValue("@MInvNo", VcNoTxt.Text)
        cmd1.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
        cmd1.Parameters.AddWithValue("@MVoucherName", ComboBox3.Text)
        cmd1.ExecuteNonQuery()
        Dim dt1 As New DataTable()
        Dim da As New SqlDataAdapter(cmd1)
        da.Fill(dt1)
        TransactionsTBLDataGridView.DataSource = dt1
        con1.Close()
L0:
    End Sub

    ''' <summary>
    ''' Starts barcode label printing and stops with a message if ComboBox2 has no template. It
    ''' applies and saves the label size when both boxes are filled, clears BarcodeImageTbl and sets
    ''' Label5 to "Barcode". It then hands the barcode text to Barcode1 and starts Timer1, whose
    ''' ticks do the rest.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        Dim PrintWidth As String
        Dim PrintHeigth As String
        If PrintWidthTextBox.Text <> "" And PrintHeightTextBox.Text <> "" Then
            ' Each settings file is deleted and then opened for append, so it ends up holding just
            ' the new line. A write error jumps to the label after that block, and the remaining
            ' steps still run.
            On Error GoTo L0
            Dim path4 As String = My.Application.Info.DirectoryPath
            Dim fullpath4 As String = path4 & "\BarcodeWidth.dll"
            Dim k4 As System.IO.StreamWriter
            Dim d4 As String = fullpath4
            If System.IO.File.Exists(d4) Then : System.IO.File.Delete(d4)
            End If
            k4 = My.Computer.FileSystem.OpenTextFileWriter(fullpath4, True)
            k4.WriteLine(PrintWidthTextBox.Text)
            k4.Close()
L0:

            ' GoTo -1 clears the error currently being handled so that On Error GoTo L1 takes
            ' effect for the next file.
            On Error GoTo -1
            On Error GoTo L1
            Dim path5 As String = My.Application.Info.DirectoryPath
            Dim fullpath5 As String = path5 & "\BarcodeHeight.dll"
            Dim k5 As System.IO.StreamWriter
            Dim d5 As String = fullpath5
            If System.IO.File.Exists(d5) Then : System.IO.File.Delete(d5)
            End If
            k5 = My.Computer.FileSystem.OpenTextFileWriter(fullpath5, True)
            k5.WriteLine(PrintHeightTextBox.Text)
            k5.Close()
L1:

            ' PaperSize takes hundredths of an inch, so the boxes hold inches: 2.5 becomes 250 and
            ' 1.2 becomes 120. Val reads the leading number and gives 0 for text without one. The
            ' products are held as strings and converted back to integers when passed to
            ' PaperSize.
            PrintWidth = Val(PrintWidthTextBox.Text) * 100
            PrintHeigth = Val(PrintHeightTextBox.Text) * 100

            Dim defautPageSettings As New PageSettings()
            defautPageSettings.Margins = New Margins(0, 0, 0, 0)
            defautPageSettings.PaperSize = New PaperSize("Custom", PrintWidth, PrintHeigth)

            ReportViewer3.SetPageSettings(defautPageSettings)
        End If

        ' The counter restarts at 0, and this button stays disabled until Timer1 reaches step 5.
        CountLBL.Text = 0
        Timer1.Enabled = 1
        Button3.Enabled = 0

        ' Every BarcodeImageTbl row is deleted so the image saved at step 4 is the only one there.
        ' PictureBox2 is emptied so no picture from an earlier run remains.
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        con.ConnectionString = MdiMainFrm.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM BarcodeImageTbl;"
        cmd.ExecuteNonQuery()
        con.Close()
        PictureBox2.Image = Nothing
        Dim path1 As String
        Dim fullpath1 As String
        Dim k1 As System.IO.StreamWriter
        Dim d1 As String

        ' The text to encode comes from ItemBarcodeTextBox on the item tab or column 18 of the
        ' current transaction row. If neither tab is visible, txtDataToEncode keeps its previous
        ' text.
        If TabPage3.Visible = True Then
            Label5.Text = "Barcode"
            txtDataToEncode.Text = ItemBarcodeTextBox.Text
        End If


        If TabPage4.Visible = True Then
            Label5.Text = "Barcode"
            txtDataToEncode.Text = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
        End If

        Barcode1.DataToEncode = txtDataToEncode.Text
        Barcode1.ShowText = False

        On Error GoTo -1
        On Error GoTo L2

        ' Stores the template name in Barcode.dll so BarcodePrint_Click can put it back into
        ' ComboBox2 later.
        path1 = My.Application.Info.DirectoryPath
        fullpath1 = path1 & "\Barcode.dll"
        d1 = fullpath1
        If System.IO.File.Exists(d1) Then : System.IO.File.Delete(d1)
        End If
        k1 = My.Computer.FileSystem.OpenTextFileWriter(fullpath1, True)
        k1.WriteLine(ComboBox2.Text)
        k1.Close()
L2:

    End Sub

    ''' <summary>
    ''' Batch-code counterpart of Button3. It requires a template in ComboBox1 and applies the
    ''' custom page size without saving it. It sets Label5 to "BatchCode", takes the batch code from
    ''' BatchCodeTextBox or column 24 of the current transaction row, and stores the template name
    ''' in BatchCode.dll. Unlike Button3, it calls cmdDisplayMetafile_Click directly, and Timer1's
    ''' first tick calls it again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        Dim PrintWidth As String
        Dim PrintHeigth As String
        If PrintWidthTextBox.Text <> "" And PrintHeightTextBox.Text <> "" Then

            PrintWidth = Val(PrintWidthTextBox.Text) * 100
            PrintHeigth = Val(PrintHeightTextBox.Text) * 100

            Dim defautPageSettings As New PageSettings()
            defautPageSettings.Margins = New Margins(0, 0, 0, 0)
            defautPageSettings.PaperSize = New PaperSize("Custom", PrintWidth, PrintHeigth)

            ReportViewer3.SetPageSettings(defautPageSettings)
        End If

        CountLBL.Text = 0

        Timer1.Enabled = 1
        Button1.Enabled = 0

        ' Same clearing of BarcodeImageTbl and PictureBox2 as in Button3, ahead of step 4 saving
        ' the new image.
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        con.ConnectionString = MdiMainFrm.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM BarcodeImageTbl;"
        cmd.ExecuteNonQuery()
        con.Close()
        PictureBox2.Image = Nothing
        Dim path1 As String
        Dim fullpath1 As String
        Dim k1 As System.IO.StreamWriter
        Dim d1 As String

        If TabPage3.Visible = True Then
            Label5.Text = "BatchCode"
            txtDataToEncode.Text = BatchCodeTextBox.Text
        End If

        If TabPage4.Visible = True Then
            Label5.Text = "BatchCode"
            txtDataToEncode.Text = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
        End If
        Barcode1.DataToEncode = txtDataToEncode.Text
        Barcode1.ShowText = False

        cmdDisplayMetafile_Click(sender, e)
        ' Only the settings-file write is under this handler; an error there ends the method
        ' quietly, with Timer1 already running.
        On Error GoTo L0

        path1 = My.Application.Info.DirectoryPath
        fullpath1 = path1 & "\BatchCode.dll"
        d1 = fullpath1
        If System.IO.File.Exists(d1) Then : System.IO.File.Delete(d1)
        End If
        k1 = My.Computer.FileSystem.OpenTextFileWriter(fullpath1, True)
        k1.WriteLine(ComboBox1.Text)
        k1.Close()
L0:


    End Sub

    Private Sub CountLBL_Click(sender As Object, e As EventArgs) Handles CountLBL.Click

    End Sub

    ''' <summary>
    ''' Filters the item list by SearchText2 in the mode named by ItemSearchModeComboBox. The name,
    ''' code, other-language and description modes match anywhere in the field with Like '%...%',
    ''' while Barcode Scan needs an exact match. Batch Code Search filters batches by the text and
    ''' narrows items to column 0 of DataGridView1's current row; every other mode makes the batch
    ''' list follow ItemCodeTextBox. An error, such as DataGridView1 having no current row, jumps to
    ''' L0 and keeps the filters set so far.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As System.Object, e As System.EventArgs) Handles SearchText2.TextChanged
        On Error GoTo L0
        If ItemSearchModeComboBox.Text = "Item Name Search" Then
            ItemHeadTblBindingSource.Filter = "ItemName Like '%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & SearchText2.Text & "'"
        End If

        If ItemSearchModeComboBox.Text = "Def Language Search" Then
            ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Description Search" Then
            ItemHeadTblBindingSource.Filter = "ItemDescription Like '%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Batch Code Search" Then
            BatchHeadBindingSource.Filter = "BatchCode Like '%" & SearchText2.Text & "%'"
            ItemHeadTblBindingSource.Filter = "ItemCode = '" & DataGridView1.CurrentRow.Cells(0).Value & "'"
        End If
        If ItemSearchModeComboBox.Text <> "Batch Code Search" Then
            BatchHeadBindingSource.Filter = "BatchItemCode = '" & ItemCodeTextBox.Text & "'"
        End If
L0:

    End Sub

    ''' <summary>
    ''' Each time a cell is entered, batches are narrowed to those whose BatchItemCode equals column
    ''' 0 of the item grid's current row.
    ''' </summary>
    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        BatchHeadBindingSource.Filter = "BatchItemCode = '" & ItemHeadTblDataGridView.CurrentRow.Cells(0).Value & "'"
    End Sub

    ''' <summary>
    ''' Shows the barcode tab and restores the last template name, label width and label height from
    ''' the one-line files Button3 writes. Each read has its own handler, so a missing file leaves
    ''' only that field unchanged and the next read still runs.
    ''' </summary>
    Private Sub BarcodePrint_Click(sender As Object, e As EventArgs) Handles BarcodePrint.Click
        TabControl1.SelectedIndex = 0
        On Error GoTo L0
        Dim path1 As String
        Dim fullpath1 As String
        Dim k1 As System.IO.StreamReader
        Dim line1 As String
        path1 = My.Application.Info.DirectoryPath
        fullpath1 = path1 & "\Barcode.dll"
        k1 = My.Computer.FileSystem.OpenTextFileReader(fullpath1)
        line1 = k1.ReadLine
        ComboBox2.Text = line1
        k1.Close()
L0:
        On Error GoTo -1

        On Error GoTo L1

        Dim path4 As String
        Dim fullpath4 As String
        Dim k4 As System.IO.StreamReader
        Dim line4 As String
        path4 = My.Application.Info.DirectoryPath
        ' path1 and path4 hold the same application folder, so either builds the same path.
        fullpath4 = path1 & "\BarcodeWidth.dll"
        k4 = My.Computer.FileSystem.OpenTextFileReader(fullpath4)
        line4 = k4.ReadLine
        PrintWidthTextBox.Text = line4
        k4.Close()
L1:
        On Error GoTo -1

        On Error GoTo L2

        Dim path5 As String
        Dim fullpath5 As String
        Dim k5 As System.IO.StreamReader
        Dim line5 As String
        path5 = My.Application.Info.DirectoryPath
        fullpath5 = path1 & "\BarcodeHeight.dll"
        k5 = My.Computer.FileSystem.OpenTextFileReader(fullpath5)
        line5 = k5.ReadLine
        PrintHeightTextBox.Text = line5
        k5.Close()
L2:

    End Sub

    ''' <summary>
    ''' Shows the batch-code tab and restores the last batch-code template from BatchCode.dll. Width
    ''' and height come from the same files only Button3 writes, so both modes share the last
    ''' barcode label size.
    ''' </summary>
    Private Sub BatchCodePrint_Click(sender As Object, e As EventArgs) Handles BatchCodePrint.Click
        TabControl1.SelectedIndex = 1
        On Error GoTo L0
        Dim path2 As String
        Dim fullpath2 As String
        Dim k2 As System.IO.StreamReader
        Dim line2 As String
        path2 = My.Application.Info.DirectoryPath
        fullpath2 = path2 & "\BatchCode.dll"
        k2 = My.Computer.FileSystem.OpenTextFileReader(fullpath2)
        line2 = k2.ReadLine
        ComboBox1.Text = line2
        k2.Close()
L0:
        On Error GoTo -1

        On Error GoTo L1

        Dim path4 As String
        Dim fullpath4 As String
        Dim k4 As System.IO.StreamReader
        Dim line4 As String
        path4 = My.Application.Info.DirectoryPath
        fullpath4 = path2 & "\BarcodeWidth.dll"
        k4 = My.Computer.FileSystem.OpenTextFileReader(fullpath4)
        line4 = k4.ReadLine
        PrintWidthTextBox.Text = line4
        k4.Close()
L1:
        On Error GoTo -1

        On Error GoTo L2

        Dim path5 As String
        Dim fullpath5 As String
        Dim k5 As System.IO.StreamReader
        Dim line5 As String
        path5 = My.Application.Info.DirectoryPath
        fullpath5 = path2 & "\BarcodeHeight.dll"
        k5 = My.Computer.FileSystem.OpenTextFileReader(fullpath5)
        line5 = k5.ReadLine
        PrintHeightTextBox.Text = line5
        k5.Close()
L2:

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Entering a tab turns its mode button olive and the other button teal; TabPage2_Enter does
    ''' the reverse, so the colours show which mode is active.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        BarcodePrint.BackColor = Color.Olive
        BatchCodePrint.BackColor = Color.Teal
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        BarcodePrint.BackColor = Color.Teal
        BatchCodePrint.BackColor = Color.Olive
    End Sub

    ''' <summary>
    ''' MousePosition is in screen coordinates, which ContextMenuStrip.Show(x, y) expects, so the
    ''' menu opens at the pointer.
    ''' </summary>
    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ContextMenuStrip2.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Opens TemplateImportFrm as a child of MdiMainFrm with its header set to "Barcode", then
    ''' closes this form and clears the pools as Button4 does; ToolStripMenuItem3 does the same with
    ''' "BatchCode".
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click

        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Barcode"
        Me.Close()
        SqlConnection.ClearAllPools()

    End Sub

    ''' <summary>
    ''' Lets a barcode template be edited outside the program. The .rdlc is copied to a .rdl of the
    ''' same name and removed, and the .rdl is opened with the program the shell links to that
    ''' extension. The message box holds this method until dismissed, after which the .rdl is copied
    ''' back to .rdlc and deleted, so edits must be saved first. Example: template "Small" is edited
    ''' as Small.rdl and returns as Small.rdlc.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim path1 As String = My.Application.Info.DirectoryPath
        Dim copied As String = path1 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdlc"
        Dim newpath As String = path1 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdl"
        ' AllDialogs shows the shell's progress and overwrite prompts, and with DoNothing a cancel
        ' there raises no error.
        FileIO.FileSystem.CopyFile(copied, newpath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Dim d3 As String = copied
        System.IO.File.Delete(d3)

        Dim MyFile4 As String
        MyFile4 = newpath
        System.Diagnostics.Process.Start(MyFile4)

        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        ' Only the copy back is under the error handler; a failure in the first copy, the delete
        ' or Process.Start is not caught in this method.
        On Error GoTo L0
        Dim path3 As String = My.Application.Info.DirectoryPath
        Dim ex As String = path3 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdl"
        Dim copyi As String = path3 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(ex, copyi, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim d34 As String = ex
        System.IO.File.Delete(d34)
L0:

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until TemplateCopyFrm closes, and only then does this form close.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Barcode Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected barcode .rdlc; the message and closing run only when Delete raises no
    ''' error. File.Delete raises none for a missing file, so the message also appears in that case.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        On Error GoTo L0

        Dim path3 As String = My.Application.Info.DirectoryPath
        Dim ex As String = path3 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdlc"
        Dim d34 As String = ex
        System.IO.File.Delete(d34)
        MsgBox("Successfully Deleted.")
        Me.Close()
L0:
    End Sub

    ''' <summary>
    ''' Copies a .rdl of the selected barcode template back over its .rdlc and deletes the .rdl, the
    ''' same step that ends ReDesignTemplateToolStripMenuItem_Click. With no .rdl, the copy raises
    ''' an error and nothing changes.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        On Error GoTo L0

        Dim path3 As String = My.Application.Info.DirectoryPath
        Dim ex As String = path3 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdl"
        Dim copyi As String = path3 & "\" & "Templates\Barcodes" & "\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(ex, copyi, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim d34 As String = ex
        System.IO.File.Delete(d34)
L0:

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click

        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "BatchCode"
        Me.Close()
        SqlConnection.ClearAllPools()

    End Sub

    ''' <summary>
    ''' Batch-code version of ReDesignTemplateToolStripMenuItem_Click, working on
    ''' Templates\BatchCodes and the name in ComboBox1, with the same rule that edits must be saved
    ''' before the message is closed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim path1 As String = My.Application.Info.DirectoryPath
        Dim copied As String = path1 & "\" & "Templates\BatchCodes" & "\" & ComboBox1.Text & ".rdlc"
        Dim newpath As String = path1 & "\" & "Templates\BatchCodes" & "\" & ComboBox1.Text & ".rdl"
        FileIO.FileSystem.CopyFile(copied, newpath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Dim d3 As String = copied
        System.IO.File.Delete(d3)

        Dim MyFile4 As String
        MyFile4 = newpath
        System.Diagnostics.Process.Start(MyFile4)

        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        On Error GoTo L0
        Dim path3 As String = My.Application.Info.DirectoryPath
        Dim ex As String = path3 & "\" & "Templates\BatchCodes" & "\" & ComboBox1.Text & ".rdl"
        Dim copyi As String = path3 & "\" & "Templates\BatchCodes" & "\" & ComboBox1.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(ex, copyi, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim d34 As String = ex
        System.IO.File.Delete(d34)
L0:

    End Sub
End Class
