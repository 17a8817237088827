' Prints kitchen order tickets for up to four sections of one voucher. On load, the form fills
' four printer lists and restores each section's name, printer and enabled flag from one-line text
' files in the application directory. SaveBtn and the check boxes write those files back. A search
' click arms Timer1, whose tick refills TransactionsTBL for the current voucher and branch and
' starts a fixed chain: SectionSearch1 to SectionSearch4 each set a section filter, SectionSearch4
' calls PrintSection1, PrintSection1 to PrintSection4 each print their grid when enabled, and
' PrintSection4 closes the form. Each PrintPage handler draws a shared ticket header, then its
' grid's rows, keeping a static row index across pages.
Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' The form's controls are its shared state: the SectionN controls hold section names,
''' SectionNPrinter hold printer names, SectionChkN hold the enabled flags, and the header fields
''' read by every PrintPage handler (VoucherNumberTxt, MDateDateTimePicker, Timepicker, BillRefer
''' and the M-prefixed text controls) are drawn as they stand at print time.
''' </summary>
Public Class KOTPrint

    ''' <summary>
    ''' Validate commits the focused control's pending value and EndEdit pushes the binding source's
    ''' current row into TransactionsTBL. Only then does UpdateAll write the changed rows of
    ''' DordaFenDBDataSet to the database. Skipping either earlier step can leave the last edit out
    ''' of the update.
    ''' </summary>
    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub KOTPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter is pointed at the main form's connection string before Fill, so the sections
        ' come from the same database the rest of the application uses.
        SectionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)
        ' Timepicker starts at the current time, and its text is printed beside the date on every
        ' ticket header.
        Timepicker.Value = Date.Now


        ' Each printer list is cleared and refilled with every installed printer name, so
        ' reopening the form never duplicates entries. A stored name restored later into Text can
        ' then be picked again from the list.
        Section1Printer.Items.Clear()
        Dim Str As String
        For Each Str In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Section1Printer.Items.Add(Str)
        Next

        Section2Printer.Items.Clear()
        Dim Str2 As String
        For Each Str2 In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Section2Printer.Items.Add(Str2)
        Next

        Section3Printer.Items.Clear()
        Dim Str3 As String
        For Each Str3 In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Section3Printer.Items.Add(Str3)
        Next

        Section4Printer.Items.Clear()
        Dim Str4 As String
        For Each Str4 In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Section4Printer.Items.Add(Str4)
        Next

        ' BillRefer is copied from MainTransaction2 once, at load, and printed as the Ref line;
        ' later changes there are not picked up by this form.
        BillRefer.Text = MainTransaction2.ReferMain.Text

        ' Settings restore: each block below opens one single-line file beside the executable,
        ' copies its first line into a control and closes it. If the file is missing or
        ' unreadable, On Error jumps to the next label and that control keeps its current value.
        On Error GoTo L0

        Dim AppSettingPath As String
        AppSettingPath = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath As String
        ' SectionNTemplate.dll files hold the section name that the SectionSearch handlers filter
        ' on and that the header prints after "KOT-". SaveBtn writes them as plain text.
        AppSettingDetailsPath = AppSettingPath & "\Section1Template.dll"

        Dim MyDetailsFile As New System.IO.StreamReader(AppSettingDetailsPath)
        Dim Details As String
        Details = MyDetailsFile.ReadLine
        Section1.Text = Details
        MyDetailsFile.Close()
L0:
        ' After an error is caught, the handler stays active until cleared. GoTo -1 clears it so
        ' that a failure in the next block is trapped by L1 rather than raised to the caller.
        On Error GoTo -1
        On Error GoTo L1

        Dim AppSettingPath1 As String
        AppSettingPath1 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath1 As String
        ' Printer files store the name alone on the first line. It goes into Section1Printer.Text
        ' whether or not it is in the list just filled.
        AppSettingDetailsPath1 = AppSettingPath & "\Section1Printer.dll"

        Dim MyDetailsFile1 As New System.IO.StreamReader(AppSettingDetailsPath1)
        Dim Details1 As String
        Details1 = MyDetailsFile1.ReadLine
        Section1Printer.Text = Details1
        MyDetailsFile1.Close()
L1:


        On Error GoTo -1
        On Error GoTo L2

        Dim AppSettingPath2 As String
        AppSettingPath2 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath2 As String
        ' Same pattern for section 2. Every path below is built from AppSettingPath, the
        ' application directory, so all settings files sit beside the executable.
        AppSettingDetailsPath2 = AppSettingPath & "\Section2Template.dll"

        Dim MyDetailsFile2 As New System.IO.StreamReader(AppSettingDetailsPath2)
        Dim Details2 As String
        Details2 = MyDetailsFile2.ReadLine
        Section2.Text = Details2
        MyDetailsFile2.Close()
L2:
        On Error GoTo -1
        On Error GoTo L3

        Dim AppSettingPath3 As String
        AppSettingPath3 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath3 As String
        ' Section 2 printer name, read the same way as section 1's.
        AppSettingDetailsPath3 = AppSettingPath & "\Section2Printer.dll"

        Dim MyDetailsFile3 As New System.IO.StreamReader(AppSettingDetailsPath3)
        Dim Details3 As String
        Details3 = MyDetailsFile3.ReadLine
        Section2Printer.Text = Details3
        MyDetailsFile3.Close()
L3:
        On Error GoTo -1
        On Error GoTo L4

        Dim AppSettingPath4 As String
        AppSettingPath4 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath4 As String
        ' Section 3 name, restored into Section3 for the filter and header.
        AppSettingDetailsPath4 = AppSettingPath & "\Section3Template.dll"

        Dim MyDetailsFile4 As New System.IO.StreamReader(AppSettingDetailsPath4)
        Dim Details4 As String
        Details4 = MyDetailsFile4.ReadLine
        Section3.Text = Details4
        MyDetailsFile4.Close()
L4:
        On Error GoTo -1
        On Error GoTo L5

        Dim AppSettingPath5 As String
        AppSettingPath5 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath5 As String
        AppSettingDetailsPath5 = AppSettingPath & "\Section3Printer.dll"

        Dim MyDetailsFile5 As New System.IO.StreamReader(AppSettingDetailsPath5)
        Dim Details5 As String
        Details5 = MyDetailsFile5.ReadLine
        Section3Printer.Text = Details5
        MyDetailsFile5.Close()
L5:


        On Error GoTo -1
        On Error GoTo L6

        Dim AppSettingPath6 As String
        AppSettingPath6 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath6 As String
        ' Section 4 name, restored into Section4; blocks for sections 3 and 4 mirror the first two
        ' exactly.
        AppSettingDetailsPath6 = AppSettingPath & "\Section4Template.dll"

        Dim MyDetailsFile6 As New System.IO.StreamReader(AppSettingDetailsPath6)
        Dim Details6 As String
        Details6 = MyDetailsFile6.ReadLine
        Section4.Text = Details6
        MyDetailsFile6.Close()
L6:
        On Error GoTo -1
        On Error GoTo L7

        Dim AppSettingPath7 As String
        AppSettingPath7 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath7 As String
        AppSettingDetailsPath7 = AppSettingPath & "\Section4Printer.dll"

        Dim MyDetailsFile7 As New System.IO.StreamReader(AppSettingDetailsPath7)
        Dim Details7 As String
        Details7 = MyDetailsFile7.ReadLine
        Section4Printer.Text = Details7
        MyDetailsFile7.Close()
L7:

        On Error GoTo -1
        On Error GoTo L8
        Dim AppSettingPath8 As String
        AppSettingPath8 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath8 As String
        ' SectionChkN.dll files hold the word written by the CheckedChanged handlers. Only an
        ' exact "Enable" checks the box; any other first line leaves the section disabled.
        AppSettingDetailsPath8 = AppSettingPath & "\SectionChk1.dll"

        Dim MyDetailsFile8 As New System.IO.StreamReader(AppSettingDetailsPath8)
        Dim Details8 As String
        Details8 = MyDetailsFile8.ReadLine
        If Details8 = "Enable" Then
            ' Setting Checked raises SectionChk1_CheckedChanged only when the value actually
            ' changes. That handler shows or hides section 1's controls and rewrites this same
            ' file with the same word.
            SectionChk1.Checked = True
        Else
            SectionChk1.Checked = False
        End If

        MyDetailsFile8.Close()
L8:


        On Error GoTo -1
        On Error GoTo L9
        Dim AppSettingPath9 As String
        AppSettingPath9 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath9 As String
        AppSettingDetailsPath9 = AppSettingPath & "\SectionChk2.dll"

        Dim MyDetailsFile9 As New System.IO.StreamReader(AppSettingDetailsPath9)
        Dim Details9 As String
        Details9 = MyDetailsFile9.ReadLine
        ' Same rule for section 2: anything but "Enable" unchecks it, and a change fires
        ' SectionChk2_CheckedChanged.
        If Details9 = "Enable" Then
            SectionChk2.Checked = True
        Else
            SectionChk2.Checked = False
        End If

        MyDetailsFile9.Close()
L9:
        On Error GoTo -1
        On Error GoTo L10
        Dim AppSettingPath10 As String
        AppSettingPath10 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath10 As String
        AppSettingDetailsPath10 = AppSettingPath & "\SectionChk3.dll"

        Dim MyDetailsFile10 As New System.IO.StreamReader(AppSettingDetailsPath10)
        Dim Details10 As String
        Details10 = MyDetailsFile10.ReadLine
        ' Same rule for section 3.
        If Details10 = "Enable" Then
            SectionChk3.Checked = True
        Else
            SectionChk3.Checked = False
        End If

        MyDetailsFile10.Close()
L10:
        On Error GoTo -1
        On Error GoTo L11

        Dim AppSettingPath11 As String
        AppSettingPath11 = My.Application.Info.DirectoryPath

        Dim AppSettingDetailsPath11 As String
        AppSettingDetailsPath11 = AppSettingPath & "\SectionChk4.dll"

        Dim MyDetailsFile11 As New System.IO.StreamReader(AppSettingDetailsPath11)
        Dim Details11 As String
        Details11 = MyDetailsFile11.ReadLine
        ' Same rule for section 4.
        If Details11 = "Enable" Then
            SectionChk4.Checked = True
        Else
            SectionChk4.Checked = False
        End If

        MyDetailsFile11.Close()
L11:
        ' PictureBox1 is hidden while ApplicationSettingsFrm is open; otherwise its visibility is
        ' left unchanged.
        If ApplicationSettingsFrm.Visible Then
            PictureBox1.Visible = False
        End If
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click
        ' The search doesn't run here. Timer1_Tick does it on its next tick and then disables the
        ' timer, so one click gives one refill and one pass of the search and print chain.
        Timer1.Enabled = True
    End Sub

    Private Sub FillByMVoucherNameMInvNoMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMInvNoMBranchToolStripButton.Click
        Try
            ' CType on the toolbar text throws for a non-numeric number before Fill starts, so
            ' TransactionsTBL keeps its previous rows. The Catch only shows the message.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, CType(MInvNoToolStripTextBox1.Text, Integer?), MBranchToolStripTextBox1.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SectionSearch1_Click(sender As Object, e As EventArgs) Handles SectionSearch1.Click
        ' The section name is embedded in a filter expression with each single quote doubled, so a
        ' name like O'Neil becomes 'O''Neil' and stays one literal. Only rows whose MKOTPass is
        ' 'Yes' remain visible.
        TransactionsTBLBindingSource.Filter = "MSection = '" & Section1.Text.Replace("'", "''") & "'and MKOTPass ='Yes'"
        ' Calling the next section's handler continues the chain, which ends in printing and
        ' closing the form. Clicking SectionSearch1 by hand therefore also prints every enabled
        ' section.
        SectionSearch2_Click(sender, e)
    End Sub


    ''' <summary>
    ''' PrintDocument1 raises this once per page during Print(). It draws the header, then the rows
    ''' of TransactionsTBLDataGridView top to bottom, placing each cell at its on-screen column
    ''' width.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' With no rows, nothing is drawn and HasMorePages stays false, so the job ends after one
        ' page. PrintSection1 already sends no job for an empty grid.
        If TransactionsTBLDataGridView.RowCount = 0 Then Exit Sub


        ' Any drawing error jumps to L0, which resets currentRow and returns with HasMorePages
        ' false, so the job ends with this page.
        On Error GoTo L0


        ' Static keeps currentRow between PrintPage calls, so a later page resumes at the first
        ' row not yet printed. It must get back to 0 at L0, or the next Print would start past the
        ' last row and print only a header.
        Static currentRow As Integer = 0
        Dim dgv As DataGridView = TransactionsTBLDataGridView
        ' Row text uses a fixed 12-point bold Verdana. The header lines below use whatever fonts
        ' FontDialog1 and FontDialogBold currently hold.
        Dim DFont As Font = New Font("Verdana", 12, FontStyle.Bold)
        Dim SF As New StringFormat
        SF.Alignment = StringAlignment.Near
        SF.LineAlignment = StringAlignment.Near
        ' LineLimit lays out only whole lines inside the layout box, and Word trimming cuts
        ' overflow at a word boundary. A long item name therefore wraps within its own column
        ' instead of running into the next one.
        SF.FormatFlags = StringFormatFlags.LineLimit
        SF.Trimming = StringTrimming.Word

        ' Header positions are fixed y offsets from the page's top-left corner, not from the
        ' margins, and the whole header is redrawn on every page of the job.
        e.Graphics.DrawString("KOT-" & Section1.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 20)

        e.Graphics.DrawString("Ticket : " & VoucherNumberTxt.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 60)

        e.Graphics.DrawString("Date : " & MDateDateTimePicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        ' This is drawn at the same y as the date line; the leading spaces push the time to the
        ' right, so date and time share one printed line.
        e.Graphics.DrawString("                                " & Timepicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("User : " & MUserTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 120)
        e.Graphics.DrawString("Waiter : " & MEmployeeTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 140)
        e.Graphics.DrawString("Mode : " & MOrderTypeTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 160)
        e.Graphics.DrawString("To : " & MSOrderRefTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 180)
        e.Graphics.DrawString("Ref : " & BillRefer.Text, FontDialogBold.Font, Brushes.Black, 0, 200)
        e.Graphics.DrawString("_____________________________________", FontDialog1.Font, Brushes.Black, 0, 220)


        ' Rows start just below the rule drawn at y 220.
        Dim totalHeight As Single = 240
        ' The loop runs until every grid row is drawn or the page fills. Because currentRow
        ' persists, page two continues from where page one stopped.
        While currentRow < dgv.RowCount

            Dim row As DataGridViewRow = dgv.Rows(currentRow)

            Dim totalWidth As Single = 0
            Dim rowHeight As Single = 0
            For Each cell As DataGridViewCell In row.Cells
                'Grab the string value of that cell
                Dim val As String = ""
                ' Empty and DBNull cells print as an empty string, so a blank cell still uses its
                ' column width and later columns stay aligned with the grid.
                If cell.Value IsNot Nothing AndAlso Not IsDBNull(cell.Value) Then
                    val = cell.FormattedValue.ToString
                End If

                'Measure width of the cell text and compute a bounding box
                Dim Width As Single = cell.Size.Width
                ' The height of 1000 is only provisional; it is replaced by the measured height
                ' before the text is drawn.
                Dim bounds As New RectangleF(totalWidth, totalHeight, Width, 1000)

                'Determine the size of text when it gets these bounds
                Dim textSize As SizeF = e.Graphics.MeasureString(val, DFont, CInt(Width), SF)

                'Set the recangle height to text size to prepare for next cell computation
                Dim Height As Single = textSize.Height
                bounds.Height = Height

                'Draw the text of that cell
                e.Graphics.DrawString(val, DFont, Brushes.Black, bounds, SF)

                'Advance to the next cell
                totalWidth += Width
                ' A row is as tall as its tallest cell, so one wrapped item pushes the next row
                ' down across all columns.
                rowHeight = Math.Max(rowHeight, Height)
            Next

            totalHeight += rowHeight
            'End of rows/lines, get next row
            currentRow += 1

            'Check if we have printed out all rows, if we need another page then
            'set HasMorePages to true and exit this method
            If totalHeight + rowHeight > e.MarginBounds.Bottom Then
                ' The test adds this row's height again as an estimate for the next row. With rows
                ' 30 high and MarginBounds.Bottom at 1000, 240+30n+30 first exceeds 1000 at n =
                ' 25: 25 rows fit on page one and row 26 opens page two. If the last row trips the
                ' test, the next call finds currentRow equal to RowCount and prints a header-only
                ' page.
                e.HasMorePages = True
                ' Leaving here, before L0, keeps currentRow for the next page.
                Exit Sub
            End If
        End While
        dgv = Nothing


L0:
        ' Reached after the last row or after any error. Resetting here lets the next Print of
        ' this document start again at row 0.
        currentRow = 0

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Prints section 1 only when its box is checked and the grid has rows, using the printer named
    ''' in Section1Printer. It then always moves on to PrintSection2_Click, so a click here prints
    ''' every enabled section in turn and finally closes the form.
    ''' </summary>
    Private Sub PrintSection1_Click(sender As Object, e As EventArgs) Handles PrintSection1.Click


        If SectionChk1.Checked = True Then

            ' An empty grid sends no print job at all for this section.
            If TransactionsTBLDataGridView.RowCount = "0" Then

            Else

                With PrintDialog1
                    ' The printer is chosen by name only; no dialog is shown. If the name isn't an
                    ' installed printer, Print raises InvalidPrinterException, which leaves this
                    ' handler before PrintSection2 is called.
                    PrintDialog1.PrinterSettings.PrinterName = Section1Printer.Text

                End With

                Me.PrintDocument1.DefaultPageSettings.Landscape = False
                ' The dialog's PrinterSettings object is handed to the document, so the name set
                ' above is the one Print uses.
                Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
                ' Print runs the PrintPage handler for every page before returning, and the static
                ' row index there is back at 0 when the last page is done.
                Me.PrintDocument1.Print()


            End If
        End If
        ' Always called, whether section 1 printed or not, so disabling one section never stops
        ' the others.
        PrintSection2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the four section names and four printer names, one per file, then confirms and closes
    ''' the form. Enabled flags aren't written here, because each CheckedChanged handler saves its
    ''' own file at once. Nothing here traps errors, so a failed write raises an exception partway,
    ''' and the files after it keep their old contents.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim AppSettingPath As String
        AppSettingPath = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath As String
        AppSettingDetailsPath = AppSettingPath + "\Section1Template.dll"

        Dim DeleteDetailsFile1 As String
        DeleteDetailsFile1 = AppSettingDetailsPath
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile1) = True Then
            ' Deleting first, then opening in append mode, leaves a file holding only the new
            ' line, which is the single line Load reads back.
            System.IO.File.Delete(DeleteDetailsFile1)

        End If

        Dim MyDetailsFile As System.IO.StreamWriter
        ' OpenTextFileWriter with append True creates the file when it doesn't exist, which is
        ' always the case after the delete above.
        MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
        MyDetailsFile.WriteLine(Section1.Text)
        MyDetailsFile.Close()
        Dim AppSettingPath3 As String
        AppSettingPath3 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath3 As String
        AppSettingDetailsPath3 = AppSettingPath3 + "\Section1Printer.dll"

        Dim DeleteDetailsFile3 As String
        DeleteDetailsFile3 = AppSettingDetailsPath3
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile3) = True Then
            System.IO.File.Delete(DeleteDetailsFile3)

        End If

        Dim MyDetailsFile3 As System.IO.StreamWriter
        MyDetailsFile3 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath3, True)
        ' The printer name is saved as it stands in the control, whether or not it is an installed
        ' printer.
        MyDetailsFile3.WriteLine(Section1Printer.Text)
        MyDetailsFile3.Close()


        Dim AppSettingPath4 As String
        AppSettingPath4 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath4 As String
        AppSettingDetailsPath4 = AppSettingPath4 + "\Section2Template.dll"

        Dim DeleteDetailsFile4 As String
        DeleteDetailsFile4 = AppSettingDetailsPath4
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile4) = True Then
            System.IO.File.Delete(DeleteDetailsFile4)

        End If

        Dim MyDetailsFile4 As System.IO.StreamWriter
        MyDetailsFile4 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath4, True)
        MyDetailsFile4.WriteLine(Section2.Text)
        MyDetailsFile4.Close()
        Dim AppSettingPath5 As String
        AppSettingPath5 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath5 As String
        ' Built from AppSettingPath4; every path variable in this method holds the same
        ' application directory, so each file lands beside the executable.
        AppSettingDetailsPath5 = AppSettingPath4 + "\Section2Printer.dll"

        Dim DeleteDetailsFile5 As String
        DeleteDetailsFile5 = AppSettingDetailsPath5
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile5) = True Then
            System.IO.File.Delete(DeleteDetailsFile5)

        End If

        Dim MyDetailsFile5 As System.IO.StreamWriter
        MyDetailsFile5 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath5, True)
        MyDetailsFile5.WriteLine(Section2Printer.Text)
        MyDetailsFile5.Close()


        Dim AppSettingPath6 As String
        AppSettingPath6 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath6 As String
        AppSettingDetailsPath6 = AppSettingPath6 + "\Section3Template.dll"

        Dim DeleteDetailsFile6 As String
        DeleteDetailsFile6 = AppSettingDetailsPath6
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile6) = True Then
            System.IO.File.Delete(DeleteDetailsFile6)

        End If

        Dim MyDetailsFile6 As System.IO.StreamWriter
        MyDetailsFile6 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath6, True)
        ' Section 3 name, saved with the same delete-then-write pattern.
        MyDetailsFile6.WriteLine(Section3.Text)
        MyDetailsFile6.Close()
        Dim AppSettingPath7 As String
        AppSettingPath7 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath7 As String
        AppSettingDetailsPath7 = AppSettingPath6 + "\Section3Printer.dll"

        Dim DeleteDetailsFile7 As String
        DeleteDetailsFile7 = AppSettingDetailsPath7
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile7) = True Then
            System.IO.File.Delete(DeleteDetailsFile7)

        End If

        Dim MyDetailsFile7 As System.IO.StreamWriter
        MyDetailsFile7 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath7, True)
        MyDetailsFile7.WriteLine(Section3Printer.Text)
        MyDetailsFile7.Close()

        Dim AppSettingPath8 As String
        AppSettingPath8 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath8 As String
        AppSettingDetailsPath8 = AppSettingPath8 + "\Section4Template.dll"

        Dim DeleteDetailsFile8 As String
        DeleteDetailsFile8 = AppSettingDetailsPath8
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile8) = True Then
            System.IO.File.Delete(DeleteDetailsFile8)

        End If

        Dim MyDetailsFile8 As System.IO.StreamWriter
        MyDetailsFile8 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath8, True)
        ' Section 4 name; its printer name follows, completing the eight files Load reads.
        MyDetailsFile8.WriteLine(Section4.Text)
        MyDetailsFile8.Close()
        Dim AppSettingPath9 As String
        AppSettingPath9 = My.Application.Info.DirectoryPath


        Dim AppSettingDetailsPath9 As String
        AppSettingDetailsPath9 = AppSettingPath8 + "\Section4Printer.dll"

        Dim DeleteDetailsFile9 As String
        DeleteDetailsFile9 = AppSettingDetailsPath9
        'If file exists it will be deleted
        If System.IO.File.Exists(DeleteDetailsFile9) = True Then
            System.IO.File.Delete(DeleteDetailsFile9)

        End If

        Dim MyDetailsFile9 As System.IO.StreamWriter
        MyDetailsFile9 = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath9, True)
        MyDetailsFile9.WriteLine(Section4Printer.Text)
        MyDetailsFile9.Close()

        ' The confirmation shows only after all eight files are written, since any failed write
        ' throws before this point.
        MsgBox("Saved")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Filters the second binding source on section 2's name and continues to section 3. Reaching
    ''' SectionSearch4 hands control to printing.
    ''' </summary>
    Private Sub SectionSearch2_Click(sender As Object, e As EventArgs) Handles SectionSearch2.Click
        ' Same quoting and MKOTPass rule as section 1, applied to section 2's name.
        TransactionsTBLBindingSource1.Filter = "MSection = '" & Section2.Text.Replace("'", "''") & "'and MKOTPass ='Yes'"
        SectionSearch3_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same layout and paging as PrintDocument1_PrintPage, but it reads SectionGrid2 and is titled
    ''' with Section2. Its own static currentRow lets section 2's pages advance independently of the
    ''' other sections.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        If SectionGrid2.RowCount = 0 Then Exit Sub


        On Error GoTo L0


        ' This static index belongs to this method only, so the four documents never share a row
        ' position.
        Static currentRow As Integer = 0
        Dim dgv As DataGridView = SectionGrid2
        Dim DFont As Font = New Font("Verdana", 12, FontStyle.Bold)
        Dim SF As New StringFormat
        SF.Alignment = StringAlignment.Near
        SF.LineAlignment = StringAlignment.Near
        SF.FormatFlags = StringFormatFlags.LineLimit
        SF.Trimming = StringTrimming.Word

        ' The title names section 2. Every other header line is identical across all four tickets.
        e.Graphics.DrawString("KOT-" & Section2.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 20)

        e.Graphics.DrawString("Ticket : " & VoucherNumberTxt.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 60)

        e.Graphics.DrawString("Date : " & MDateDateTimePicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("                                " & Timepicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("User : " & MUserTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 120)
        e.Graphics.DrawString("Waiter : " & MEmployeeTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 140)
        e.Graphics.DrawString("Mode : " & MOrderTypeTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 160)
        e.Graphics.DrawString("To : " & MSOrderRefTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 180)
        e.Graphics.DrawString("Ref : " & BillRefer.Text, FontDialogBold.Font, Brushes.Black, 0, 200)
        e.Graphics.DrawString("_____________________________________", FontDialog1.Font, Brushes.Black, 0, 220)

        ' Rows begin at y 240 on every page, as in section 1.
        Dim totalHeight As Single = 240
        While currentRow < dgv.RowCount

            Dim row As DataGridViewRow = dgv.Rows(currentRow)

            Dim totalWidth As Single = 0
            Dim rowHeight As Single = 0
            For Each cell As DataGridViewCell In row.Cells
                'Grab the string value of that cell
                Dim val As String = ""
                If cell.Value IsNot Nothing AndAlso Not IsDBNull(cell.Value) Then
                    val = cell.FormattedValue.ToString
                End If

                'Measure width of the cell text and compute a bounding box
                Dim Width As Single = cell.Size.Width
                Dim bounds As New RectangleF(totalWidth, totalHeight, Width, 1000)

                'Determine the size of text when it gets these bounds
                Dim textSize As SizeF = e.Graphics.MeasureString(val, DFont, CInt(Width), SF)

                'Set the recangle height to text size to prepare for next cell computation
                Dim Height As Single = textSize.Height
                bounds.Height = Height

                'Draw the text of that cell
                e.Graphics.DrawString(val, DFont, Brushes.Black, bounds, SF)

                'Advance to the next cell
                totalWidth += Width
                rowHeight = Math.Max(rowHeight, Height)
            Next

            totalHeight += rowHeight
            'End of rows/lines, get next row
            currentRow += 1

            'Check if we have printed out all rows, if we need another page then
            'set HasMorePages to true and exit this method
            If totalHeight + rowHeight > e.MarginBounds.Bottom Then
                ' Same next-row estimate as section 1: a page ends once the next row might cross
                ' MarginBounds.Bottom.
                e.HasMorePages = True
                Exit Sub
            End If
        End While
        dgv = Nothing


L0:
        ' Reset after the last row or an error, so the next section 2 job starts at row 0.
        currentRow = 0

    End Sub
    ''' <summary>
    ''' Section 2 print step: it sets PrintDialog2 and PrintDocument2 to Section2Printer and always
    ''' continues to section 3, whether or not anything printed.
    ''' </summary>
    Private Sub PrintSection2_Click(sender As Object, e As EventArgs) Handles PrintSection2.Click


        If SectionChk2.Checked = True Then
            If SectionGrid2.RowCount = "0" Then

            Else

                With PrintDialog2
                    ' The name in Section2Printer picks the printer; a name that matches no
                    ' installed printer makes Print throw before section 3 is reached.
                    PrintDialog2.PrinterSettings.PrinterName = Section2Printer.Text

                End With

                Me.PrintDocument2.DefaultPageSettings.Landscape = False
                Me.PrintDocument2.PrinterSettings = Me.PrintDialog2.PrinterSettings
                Me.PrintDocument2.Print()

            End If
        End If
        ' Always called, so section 3 still runs when section 2 is disabled or empty.
        PrintSection3_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Sets section 3's filter, then calls SectionSearch4, which sets the last filter before any
    ''' printing starts.
    ''' </summary>
    Private Sub SectionSearch3_Click(sender As Object, e As EventArgs) Handles SectionSearch3.Click
        TransactionsTBLBindingSource2.Filter = "MSection = '" & Section3.Text.Replace("'", "''") & "'and MKOTPass ='Yes'"
        SectionSearch4_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same ticket layout and paging, reading SectionGrid3 and titled with Section3.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        If SectionGrid3.RowCount = 0 Then Exit Sub


        On Error GoTo L0


        ' Static per method, as in the other PrintPage handlers.
        Static currentRow As Integer = 0
        Dim dgv As DataGridView = SectionGrid3
        Dim DFont As Font = New Font("Verdana", 12, FontStyle.Bold)
        Dim SF As New StringFormat
        SF.Alignment = StringAlignment.Near
        SF.LineAlignment = StringAlignment.Near
        SF.FormatFlags = StringFormatFlags.LineLimit
        SF.Trimming = StringTrimming.Word

        e.Graphics.DrawString("KOT-" & Section3.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 20)

        e.Graphics.DrawString("Ticket : " & VoucherNumberTxt.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 60)

        e.Graphics.DrawString("Date : " & MDateDateTimePicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("                                " & Timepicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("User : " & MUserTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 120)
        e.Graphics.DrawString("Waiter : " & MEmployeeTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 140)
        e.Graphics.DrawString("Mode : " & MOrderTypeTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 160)
        e.Graphics.DrawString("To : " & MSOrderRefTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 180)
        e.Graphics.DrawString("Ref : " & BillRefer.Text, FontDialogBold.Font, Brushes.Black, 0, 200)
        e.Graphics.DrawString("_____________________________________", FontDialog1.Font, Brushes.Black, 0, 220)

        Dim totalHeight As Single = 240
        While currentRow < dgv.RowCount

            Dim row As DataGridViewRow = dgv.Rows(currentRow)

            Dim totalWidth As Single = 0
            Dim rowHeight As Single = 0
            For Each cell As DataGridViewCell In row.Cells
                'Grab the string value of that cell
                Dim val As String = ""
                If cell.Value IsNot Nothing AndAlso Not IsDBNull(cell.Value) Then
                    val = cell.FormattedValue.ToString
                End If

                'Measure width of the cell text and compute a bounding box
                Dim Width As Single = cell.Size.Width
                Dim bounds As New RectangleF(totalWidth, totalHeight, Width, 1000)

                'Determine the size of text when it gets these bounds
                Dim textSize As SizeF = e.Graphics.MeasureString(val, DFont, CInt(Width), SF)

                'Set the recangle height to text size to prepare for next cell computation
                Dim Height As Single = textSize.Height
                bounds.Height = Height

                'Draw the text of that cell
                e.Graphics.DrawString(val, DFont, Brushes.Black, bounds, SF)

                'Advance to the next cell
                totalWidth += Width
                rowHeight = Math.Max(rowHeight, Height)
            Next

            totalHeight += rowHeight
            'End of rows/lines, get next row
            currentRow += 1

            'Check if we have printed out all rows, if we need another page then
            'set HasMorePages to true and exit this method
            If totalHeight + rowHeight > e.MarginBounds.Bottom Then
                ' Another page follows; the header is drawn again on it before the remaining rows.
                e.HasMorePages = True
                Exit Sub
            End If
        End While
        dgv = Nothing


L0:
        ' Back to row 0 for the next section 3 job.
        currentRow = 0

    End Sub
    ''' <summary>
    ''' Section 3 print step, using PrintDialog3, PrintDocument3 and Section3Printer, then
    ''' continuing to section 4.
    ''' </summary>
    Private Sub PrintSection3_Click(sender As Object, e As EventArgs) Handles PrintSection3.Click


        If SectionChk3.Checked = True Then
            If SectionGrid3.RowCount = "0" Then

            Else

                With PrintDialog3
                    PrintDialog3.PrinterSettings.PrinterName = Section3Printer.Text

                End With

                Me.PrintDocument3.DefaultPageSettings.Landscape = False
                Me.PrintDocument3.PrinterSettings = Me.PrintDialog3.PrinterSettings
                Me.PrintDocument3.Print()

            End If
        End If
        ' Always called, so section 4 is still considered.
        PrintSection4_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Last filter of the chain. Calling PrintSection1_Click here means all four filters are set
    ''' before the first job is sent.
    ''' </summary>
    Private Sub SectionSearch4_Click(sender As Object, e As EventArgs) Handles SectionSearch4.Click
        TransactionsTBLBindingSource3.Filter = "MSection = '" & Section4.Text.Replace("'", "''") & "'and MKOTPass ='Yes'"
        ' Printing begins only after every section filter is in place.
        PrintSection1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same ticket layout and paging, reading SectionGrid4 and titled with Section4.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage

        If SectionGrid4.RowCount = 0 Then Exit Sub


        On Error GoTo L0


        ' Static per method, like the other three handlers.
        Static currentRow As Integer = 0
        Dim dgv As DataGridView = SectionGrid4
        Dim DFont As Font = New Font("Verdana", 12, FontStyle.Bold)
        Dim SF As New StringFormat
        SF.Alignment = StringAlignment.Near
        SF.LineAlignment = StringAlignment.Near
        SF.FormatFlags = StringFormatFlags.LineLimit
        SF.Trimming = StringTrimming.Word

        e.Graphics.DrawString("KOT-" & Section4.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 20)

        e.Graphics.DrawString("Ticket : " & VoucherNumberTxt.Text, New Font("Verdana", 15, FontStyle.Bold), Brushes.Black, 0, 60)

        e.Graphics.DrawString("Date : " & MDateDateTimePicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("                                " & Timepicker.Text, FontDialog1.Font, Brushes.Black, 0, 100)
        e.Graphics.DrawString("User : " & MUserTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 120)
        e.Graphics.DrawString("Waiter : " & MEmployeeTextBox.Text, FontDialog1.Font, Brushes.Black, 0, 140)
        e.Graphics.DrawString("Mode : " & MOrderTypeTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 160)
        e.Graphics.DrawString("To : " & MSOrderRefTextBox.Text, FontDialogBold.Font, Brushes.Black, 0, 180)
        e.Graphics.DrawString("Ref : " & BillRefer.Text, FontDialogBold.Font, Brushes.Black, 0, 200)
        e.Graphics.DrawString("_____________________________________", FontDialog1.Font, Brushes.Black, 0, 220)

        Dim totalHeight As Single = 240
        While currentRow < dgv.RowCount

            Dim row As DataGridViewRow = dgv.Rows(currentRow)

            Dim totalWidth As Single = 0
            Dim rowHeight As Single = 0
            For Each cell As DataGridViewCell In row.Cells
                'Grab the string value of that cell
                Dim val As String = ""
                If cell.Value IsNot Nothing AndAlso Not IsDBNull(cell.Value) Then
                    val = cell.FormattedValue.ToString
                End If

                'Measure width of the cell text and compute a bounding box
                Dim Width As Single = cell.Size.Width
                Dim bounds As New RectangleF(totalWidth, totalHeight, Width, 1000)

                'Determine the size of text when it gets these bounds
                Dim textSize As SizeF = e.Graphics.MeasureString(val, DFont, CInt(Width), SF)

                'Set the recangle height to text size to prepare for next cell computation
                Dim Height As Single = textSize.Height
                bounds.Height = Height

                'Draw the text of that cell
                e.Graphics.DrawString(val, DFont, Brushes.Black, bounds, SF)

                'Advance to the next cell
                totalWidth += Width
                rowHeight = Math.Max(rowHeight, Height)
            Next

            totalHeight += rowHeight
            'End of rows/lines, get next row
            currentRow += 1

            'Check if we have printed out all rows, if we need another page then
            'set HasMorePages to true and exit this method
            If totalHeight + rowHeight > e.MarginBounds.Bottom Then
                ' Another page follows with its own header, as in the other sections.
                e.HasMorePages = True
                Exit Sub
            End If
        End While
        dgv = Nothing


L0:
        ' Back to row 0 for the next section 4 job.
        currentRow = 0

    End Sub
    ''' <summary>
    ''' Final print step: prints section 4 when enabled and non-empty, then closes the form, so
    ''' every search or print chain ends with the form closed.
    ''' </summary>
    Private Sub PrintSection4_Click(sender As Object, e As EventArgs) Handles PrintSection4.Click


        If SectionChk4.Checked = True Then
            If SectionGrid4.RowCount = "0" Then

            Else

                With PrintDialog4
                    PrintDialog4.PrinterSettings.PrinterName = Section4Printer.Text

                End With

                Me.PrintDocument4.DefaultPageSettings.Landscape = False
                Me.PrintDocument4.PrinterSettings = Me.PrintDialog4.PrinterSettings
                Me.PrintDocument4.Print()

            End If
        End If
        ' Reached on every path through this handler, including when section 4 is disabled or its
        ' grid is empty.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides section 1's name and printer controls, then writes "Enable" or "Disable" to
    ''' SectionChk1.dll at once. Load reads that word to restore the box. On a file error, the
    ''' handler jumps to the branch's end, and the visibility change still stands.
    ''' </summary>
    Private Sub SectionChk1_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk1.CheckedChanged
        If SectionChk1.Checked = True Then
            Section1.Visible = True
            Section1Printer.Visible = True


            ' If the delete or write fails, L0 skips the rest and the file may be absent; Load
            ' then leaves the box unchanged.
            On Error GoTo L0

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk1.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            ' Load checks the box only for this exact word.
            MyDetailsFile.WriteLine("Enable")
            MyDetailsFile.Close()
L0:
        Else
            ' Hidden section controls still keep their text, so SaveBtn saves them and the filter
            ' chain still uses the name.
            Section1.Visible = False
            Section1Printer.Visible = False


            On Error GoTo L1

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk1.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            ' Any word other than "Enable" makes Load leave the box unchecked.
            MyDetailsFile.WriteLine("Disable")
            MyDetailsFile.Close()
L1:

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for section 2: visibility of Section2 and Section2Printer follows the box, and
    ''' SectionChk2.dll is rewritten with the new state.
    ''' </summary>
    Private Sub SectionChk2_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk2.CheckedChanged
        If SectionChk2.Checked = True Then
            Section2.Visible = True
            Section2Printer.Visible = True


            On Error GoTo L0

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk2.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            ' Read back by Load to check SectionChk2.
            MyDetailsFile.WriteLine("Enable")
            MyDetailsFile.Close()
L0:
        Else
            Section2.Visible = False
            Section2Printer.Visible = False


            On Error GoTo L1

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk2.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            MyDetailsFile.WriteLine("Disable")
            MyDetailsFile.Close()
L1:

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for section 3, writing SectionChk3.dll.
    ''' </summary>
    Private Sub SectionChk3_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk3.CheckedChanged
        If SectionChk3.Checked = True Then
            Section3.Visible = True
            Section3Printer.Visible = True


            On Error GoTo L0

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk3.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            ' Read back by Load to check SectionChk3.
            MyDetailsFile.WriteLine("Enable")
            MyDetailsFile.Close()
L0:
        Else
            Section3.Visible = False
            Section3Printer.Visible = False


            On Error GoTo L1

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk3.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            MyDetailsFile.WriteLine("Disable")
            MyDetailsFile.Close()
L1:

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for section 4, writing SectionChk4.dll.
    ''' </summary>
    Private Sub SectionChk4_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk4.CheckedChanged
        If SectionChk4.Checked = True Then
            Section4.Visible = True
            Section4Printer.Visible = True


            On Error GoTo L0

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk4.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            ' Read back by Load to check SectionChk4.
            MyDetailsFile.WriteLine("Enable")
            MyDetailsFile.Close()
L0:
        Else
            Section4.Visible = False
            Section4Printer.Visible = False


            On Error GoTo L1

            Dim AppSettingPath As String
            AppSettingPath = My.Application.Info.DirectoryPath

            Dim AppSettingDetailsPath As String
            AppSettingDetailsPath = AppSettingPath & "\SectionChk4.dll"


            Dim DeleteDetailsFile As String
            DeleteDetailsFile = AppSettingDetailsPath
            'If file exists it will be deleted
            If System.IO.File.Exists(DeleteDetailsFile) = True Then
                System.IO.File.Delete(DeleteDetailsFile)

            End If


            Dim MyDetailsFile As System.IO.StreamWriter
            MyDetailsFile = My.Computer.FileSystem.OpenTextFileWriter(AppSettingDetailsPath, True)
            MyDetailsFile.WriteLine("Disable")
            MyDetailsFile.Close()
L1:

        End If
    End Sub

    ''' <summary>
    ''' Runs once per SearchBtn click. It points the adapter at the main form's connection string,
    ''' refills TransactionsTBL for the voucher name, number and branch shown, then starts the
    ''' filter-and-print chain.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' VoucherNumberTxt must hold a whole number. Otherwise CType throws before Fill, and the
        ' chain is not started.
        TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(Me.DordaFenDBDataSet.TransactionsTBL, VcNameTxt.Text, CType(VoucherNumberTxt.Text, Integer?), MdiMainFrm.branchlbl.Text)

        ' Starting the chain here leads to printing every enabled section and, through
        ' PrintSection4_Click, closing the form.
        SectionSearch1_Click(sender, e)

        ' Disabling the timer after the chain keeps the tick from starting a second refill and
        ' print run.
        Timer1.Enabled = False
    End Sub
End Class
