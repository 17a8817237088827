' Builds kitchen order tickets from the rows in KOT_ItemsDataGridView and prints them. It also
' saves each section's settings to files and handles the ordering and settings tab buttons.
' PrepareKOT fills one RichTextBox per kitchen section (KOT1RTBox to KOT4RTBox) with a shared
' header, and then sorts each item row into the box whose section name matches. PrintKOT then
' sends each ticked, non-empty box to the printer named for that section. SilentPrintRTF stores
' the box in printRTB so that PrintDoc_PrintPage can render it through the rich edit control's own
' formatter. The section names and printer names come from the Section and SectionPrinter text
' boxes, which SaveBtn_Click writes out one value per file.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exists only for the length of one SilentPrintRTF call, which creates, prints, unhooks and
    ''' disposes it, then sets it back to Nothing.
    ''' </summary>
    Private PrintDoc As PrintDocument
    ''' <summary>
    ''' The box currently being printed; SilentPrintRTF sets it before Print so that
    ''' PrintDoc_PrintPage, which receives no box argument, knows which control's handle to format.
    ''' </summary>
    Private printRTB As RichTextBox

    ''' <summary>
    ''' Rich edit message that lays out the control's text into a device context; PrintDoc_PrintPage
    ''' sends it once to draw and once with zero arguments to release the control's cached layout.
    ''' </summary>
    Private Const EM_FORMATRANGE As Integer = &H439

    ''' <summary>
    ''' Writes eight settings files to the application folder: a template file and a printer file
    ''' for each of the four sections. Each file is deleted first and then opened for append, so it
    ''' ends up holding only the current text box value plus a line break. Afterwards the user is
    ''' told it saved and is returned to the settings home tab.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim folderPath As String = My.Application.Info.DirectoryPath
        Dim filePath As String = folderPath & "\Section1Template.dll"
        Dim FileOpener As String
        FileOpener = filePath

        If File.Exists(FileOpener) Then
            File.Delete(FileOpener)
        End If

        Dim fileWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
        fileWriter.WriteLine(Section1.Text)
        fileWriter.Close()

        Dim folderPath1 As String = My.Application.Info.DirectoryPath
        Dim filePath1 As String = folderPath1 & "\Section1Printer.dll"
        Dim FileOpener1 As String
        FileOpener1 = filePath1

        If File.Exists(FileOpener1) Then
            File.Delete(FileOpener1)
        End If

        Dim fileWriter1 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath1, True)
        fileWriter1.WriteLine(Section1Printer.Text)
        fileWriter1.Close()


        Dim folderPath2 As String = My.Application.Info.DirectoryPath
        Dim filePath2 As String = folderPath2 & "\Section2Template.dll"
        Dim FileOpener2 As String
        FileOpener2 = filePath2

        If File.Exists(FileOpener2) Then
            File.Delete(FileOpener2)
        End If

        Dim fileWriter2 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath2, True)
        fileWriter2.WriteLine(Section2.Text)
        fileWriter2.Close()

        Dim folderPath3 As String = My.Application.Info.DirectoryPath
        Dim filePath3 As String = folderPath3 & "\Section2Printer.dll"
        Dim FileOpener3 As String
        FileOpener3 = filePath3

        If File.Exists(FileOpener3) Then
            File.Delete(FileOpener3)
        End If

        Dim fileWriter3 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath3, True)
        fileWriter3.WriteLine(Section2Printer.Text)
        fileWriter3.Close()

        Dim folderPath4 As String = My.Application.Info.DirectoryPath
        Dim filePath4 As String = folderPath4 & "\Section3Template.dll"
        Dim FileOpener4 As String
        FileOpener4 = filePath4

        If File.Exists(FileOpener4) Then
            File.Delete(FileOpener4)
        End If

        Dim fileWriter4 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath4, True)
        fileWriter4.WriteLine(Section3.Text)
        fileWriter4.Close()

        Dim folderPath5 As String = My.Application.Info.DirectoryPath
        Dim filePath5 As String = folderPath5 & "\Section3Printer.dll"
        Dim FileOpener5 As String
        FileOpener5 = filePath5

        If File.Exists(FileOpener5) Then
            File.Delete(FileOpener5)
        End If

        Dim fileWriter5 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath5, True)
        fileWriter5.WriteLine(Section3Printer.Text)
        fileWriter5.Close()

        Dim folderPath6 As String = My.Application.Info.DirectoryPath
        Dim filePath6 As String = folderPath6 & "\Section4Template.dll"
        Dim FileOpener6 As String
        FileOpener6 = filePath6

        If File.Exists(FileOpener6) Then
            File.Delete(FileOpener6)
        End If

        Dim fileWriter6 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath6, True)
        fileWriter6.WriteLine(Section4.Text)
        fileWriter6.Close()

        Dim folderPath7 As String = My.Application.Info.DirectoryPath
        Dim filePath7 As String = folderPath7 & "\Section4Printer.dll"
        Dim FileOpener7 As String
        FileOpener7 = filePath7

        If File.Exists(FileOpener7) Then
            File.Delete(FileOpener7)
        End If

        Dim fileWriter7 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath7, True)
        fileWriter7.WriteLine(Section4Printer.Text)
        fileWriter7.Close()

        MsgBox("Saved")

        TabControl1.SelectedTab = SettingsTab
        TabControl3.SelectedTab = SettingsHomeTab
    End Sub
    ''' <summary>
    ''' Moves the caret to the end with an empty selection, so the font and alignment set next apply
    ''' to the appended text only. BlankLinesAfter adds that many extra empty lines in the same
    ''' font; for example, 1 leaves one blank line under an item. The selection font is reset to the
    ''' control's font afterwards.
    ''' </summary>
    Private Sub AppendTextFormat(rtb As RichTextBox, Text As String, FontSize As Integer, Bold As Boolean, Align As HorizontalAlignment, Optional BlankLinesAfter As Integer = 0)
        rtb.SelectionStart = rtb.TextLength
        rtb.SelectionLength = 0

        rtb.SelectionAlignment = Align
        rtb.SelectionFont = New Font("Consolas", FontSize, If(Bold, FontStyle.Bold, FontStyle.Regular))
        rtb.AppendText(Text & vbCrLf)

        For i As Integer = 1 To BlankLinesAfter
            rtb.AppendText(vbCrLf)
        Next

        rtb.SelectionFont = rtb.Font
    End Sub
    ''' <summary>
    ''' Any exception, such as a Nothing cell value on ToString or a non-date in column 1, is shown
    ''' in a message box and leaves the boxes partly filled.
    ''' </summary>
    Private Sub PrepareKOT()
        Try
            KOT1RTBox.Clear()
            KOT2RTBox.Clear()
            KOT3RTBox.Clear()
            KOT4RTBox.Clear()

            ' With no rows, all four boxes stay empty, so PrintKOT prints nothing.
            If KOT_ItemsDataGridView.Rows.Count = 0 Then Exit Sub

            ' All header fields come from the first row only; every row is assumed to belong to
            ' the same order.
            Dim currentRow As DataGridViewRow = KOT_ItemsDataGridView.Rows(0)
            Dim Type As String = currentRow.Cells(6).Value.ToString()
            Dim Table As String = currentRow.Cells(8).Value.ToString()
            Dim Branch As String = currentRow.Cells(7).Value.ToString()
            Dim Ticket As String = currentRow.Cells(2).Value.ToString()
            Dim DateTime As String = CDate(currentRow.Cells(1).Value).ToString("dd/MM/yyyy hh:mm tt")
            Dim Username As String = currentRow.Cells(21).Value.ToString()
            Dim Waiter As String = currentRow.Cells(4).Value.ToString()
            ' A Nothing customer cell becomes an empty string instead of throwing.
            Dim Customer As String = If(currentRow.Cells(22).Value, "").ToString()
            Dim Note As String = currentRow.Cells(24).Value.ToString()

            ' Define the RichTextBoxes and the corresponding section labels
            Dim rtbs() As RichTextBox = {KOT1RTBox, KOT2RTBox, KOT3RTBox, KOT4RTBox}
            ' Entries line up by index with rtbs, so rtbs(i) gets the title sections(i).
            Dim sections() As String = {Section1.Text, Section2.Text, Section3.Text, Section4.Text}

            ' Prepare the header content for each RichTextBox with sections
            For i As Integer = 0 To rtbs.Length - 1
                Dim rtb As RichTextBox = rtbs(i)
                rtb.Clear()

                ' Cancelled bill header using TittleTemp:
                If TittleTemp = "CANCELLED" Then
                    AppendTextFormat(rtb, "X", 80, True, HorizontalAlignment.Center)
                    AppendTextFormat(rtb, "CANCELLED", 30, True, HorizontalAlignment.Center)
                    AppendTextFormat(rtb, "============================================", 8, False, HorizontalAlignment.Center)
                End If

                ' A section named exactly "<Default>" gets no title line or rule under its header.
                If sections(i) <> "<Default>" Then
                    AppendTextFormat(rtb, sections(i), 25, True, HorizontalAlignment.Center)
                    AppendTextFormat(rtb, "============================================", 8, False, HorizontalAlignment.Center)
                End If

                ' Header info
                AppendTextFormat(rtb, Type, 18, True, HorizontalAlignment.Center)
                ' The table line is left out for TAKEAWAY and DRIVE THROUGH orders; the branch
                ' line below is also left out for DELIVERY and PLATFORMS.
                If Type <> "TAKEAWAY" AndAlso Type <> "DRIVE THROUGH" Then
                    AppendTextFormat(rtb, Table, 18, True, HorizontalAlignment.Center)
                End If

                If Type <> "DELIVERY" AndAlso Type <> "TAKEAWAY" AndAlso Type <> "DRIVE THROUGH" AndAlso Type <> "PLATFORMS" Then
                    AppendTextFormat(rtb, Branch, 16, True, HorizontalAlignment.Center)
                End If
                AppendTextFormat(rtb, "Ticket : " & Ticket, 16, True, HorizontalAlignment.Center)
                AppendTextFormat(rtb, "Waiter : " & Waiter, 16, True, HorizontalAlignment.Left)
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                AppendTextFormat(rtb, "Date   : " & DateTime, 12, False, HorizontalAlignment.Left)
                AppendTextFormat(rtb, "User   : " & Username, 12, False, HorizontalAlignment.Left)
                AppendTextFormat(rtb, "Cust.  : " & Customer, 12, False, HorizontalAlignment.Left)
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                If Note <> "" Then
                    AppendTextFormat(rtb, "Note   : " & Note, 15, False, HorizontalAlignment.Left)
                    AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                End If
                AppendTextFormat(rtb, "QTY   ITEM", 13, True, HorizontalAlignment.Left)
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center)
            Next

            ' Now add item lines per section
            Dim section1Count As Integer = 0
            Dim section2Count As Integer = 0
            Dim section3Count As Integer = 0
            Dim section4Count As Integer = 0

            For Each row As DataGridViewRow In KOT_ItemsDataGridView.Rows
                If row.IsNewRow Then Continue For

                ' The trimmed section name is compared exactly against each Section text box. A
                ' row that matches none of the four is left off every ticket, and if two boxes
                ' hold the same name, the first one wins.
                Dim itemSection As String = row.Cells(14).Value.ToString().Trim()
                Dim itemName As String = row.Cells(11).Value.ToString().Trim()
                ' The quantity keeps up to three decimals for the ticket, so a weighed 0.25
                ' prints as 0.25.
                Dim qty As String = Convert.ToDecimal(row.Cells(16).Value).ToString("0.###")

                ' The quantity is padded to five characters so that names line up: "2" gives "2
                ' Burger" and "0.25" gives "0.25 Burger". A quantity already five or more
                ' characters long gets no padding, so "12.125" runs straight into the name.
                Dim itemLine As String = qty.PadRight(5) & itemName

                If itemSection = Section1.Text Then
                    AppendTextFormat(KOT1RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    section1Count += 1
                ElseIf itemSection = Section2.Text Then
                    AppendTextFormat(KOT2RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    section2Count += 1
                ElseIf itemSection = Section3.Text Then
                    AppendTextFormat(KOT3RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    section3Count += 1
                ElseIf itemSection = Section4.Text Then
                    AppendTextFormat(KOT4RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    section4Count += 1
                End If
            Next

            ' The footer counts item lines, not quantities: three rows of quantity 2 print "Items
            ' : 3". A section with no items is cleared, so its header alone is never printed.
            If section1Count > 0 Then
                AppendTextFormat(KOT1RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                AppendTextFormat(KOT1RTBox, "Items : " & section1Count, 12, True, HorizontalAlignment.Left)
                AppendTextFormat(KOT1RTBox, ".", 8, False, HorizontalAlignment.Center)
            Else
                KOT1RTBox.Clear()
            End If
            If section2Count > 0 Then
                AppendTextFormat(KOT2RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                AppendTextFormat(KOT2RTBox, "Items : " & section2Count, 12, True, HorizontalAlignment.Left)
                AppendTextFormat(KOT2RTBox, ".", 8, False, HorizontalAlignment.Center)
            Else
                KOT2RTBox.Clear()
            End If
            If section3Count > 0 Then
                AppendTextFormat(KOT3RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                AppendTextFormat(KOT3RTBox, "Items : " & section3Count, 12, True, HorizontalAlignment.Left)
                AppendTextFormat(KOT3RTBox, ".", 8, False, HorizontalAlignment.Center)
            Else
                KOT3RTBox.Clear()
            End If
            If section4Count > 0 Then
                AppendTextFormat(KOT4RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center)
                AppendTextFormat(KOT4RTBox, "Items : " & section4Count, 12, True, HorizontalAlignment.Left)
                AppendTextFormat(KOT4RTBox, ".", 8, False, HorizontalAlignment.Center)
            Else
                KOT4RTBox.Clear()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Wraps an item name onto several lines under a quantity column five characters wide. For
    ''' example, Qty "2", Item "Chicken Tikka Masala" and MaxItemLength 10 give "2    Chicken", then
    ''' "     Tikka", then "     Masala". An empty or all-space Item returns "", without the
    ''' quantity. Expects a positive MaxItemLength.
    ''' </summary>
    Private Function FormatKOTItem(Qty As String, Item As String, MaxItemLength As Integer) As String
        ' Step 1: Prepare quantity with fixed width (5 characters)
        Dim paddedQty As String = Qty.PadRight(5)
        Dim itemIndent As String = Space(paddedQty.Length) ' 5 spaces for alignment

        ' Step 2: Initialize result
        Dim result As String = ""

        ' Step 3: Split long item names
        Dim remainingItem As String = Item.Trim()
        ' Inside the loop the text is longer than MaxItemLength, so MaxItemLength is a valid start
        ' index for the backward search that follows.
        While remainingItem.Length > MaxItemLength
            ' Try to break at the last space within limit
            Dim breakPoint As Integer = remainingItem.LastIndexOf(" "c, MaxItemLength)
            ' The text is trimmed, so it cannot start with a space; a break point of 0 or -1
            ' therefore means there is no usable space, and the word is cut at the limit.
            If breakPoint <= 0 Then breakPoint = MaxItemLength ' If no space, hard-break

            ' Build result
            If result = "" Then
                result = paddedQty & remainingItem.Substring(0, breakPoint).Trim()
            Else
                result &= vbCrLf & itemIndent & remainingItem.Substring(0, breakPoint).Trim()
            End If

            ' Reduce the remaining portion
            remainingItem = remainingItem.Substring(breakPoint).Trim()
        End While

        ' Add the last remaining chunk
        If remainingItem <> "" Then
            If result = "" Then
                result = paddedQty & remainingItem
            Else
                result &= vbCrLf & itemIndent & remainingItem
            End If
        End If


        ' Step 4: Return final formatted string
        Return result
    End Function
    ''' <summary>
    ''' Does nothing if the box is missing, the box holds only whitespace, or no printer is named.
    ''' </summary>
    Private Sub SilentPrintRTF(rtb As RichTextBox, PrinterName As String)
        If rtb Is Nothing Then Exit Sub
        If String.IsNullOrWhiteSpace(rtb.Text) Then Exit Sub
        If String.IsNullOrWhiteSpace(PrinterName) Then Exit Sub

        printRTB = rtb
        PrintDoc = New PrintDocument()

        With PrintDoc
            .PrinterSettings.PrinterName = PrinterName
            ' StandardPrintController prints without showing the page progress dialog.
            .PrintController = New StandardPrintController()
            ' Margins are in hundredths of an inch, so the left and right margins are 0.1 inch
            ' each, with no top or bottom margin.
            .DefaultPageSettings.Margins = New Margins(10, 10, 0, 0)
            .OriginAtMargins = False
            .DefaultPageSettings.Landscape = False
        End With

        AddHandler PrintDoc.PrintPage, AddressOf PrintDoc_PrintPage

        Try
            ' Print runs synchronously and raises PrintPage, which reads printRTB, before it
            ' returns.
            PrintDoc.Print()
        Catch ex As Exception
            ' Print errors are reported with a message, and the Finally block still unhooks and
            ' disposes the document.
            MessageBox.Show(PrinterName & ": " & ex.Message)
            Exit Sub
        Finally
            ' The Finally block still runs after the Exit Sub in Catch, so the handler is always
            ' detached and the document disposed.
            RemoveHandler PrintDoc.PrintPage, AddressOf PrintDoc_PrintPage
            PrintDoc.Dispose()
            PrintDoc = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Page and margin bounds arrive in hundredths of an inch, while FORMATRANGE expects twips, at
    ''' 1440 per inch. Multiplying by 14.4 converts them: 100 hundredths, or one inch, becomes 1440
    ''' twips.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(sender As Object, e As PrintPageEventArgs)
        Dim marginRect As New RECT With {
        .Left = CInt(e.MarginBounds.Left * 14.4),
        .Top = CInt(e.MarginBounds.Top * 14.4),
        .Right = CInt(e.MarginBounds.Right * 14.4),
        .Bottom = CInt(e.MarginBounds.Bottom * 14.4)
    }

        Dim rectPage As New RECT With {
        .Left = 0,
        .Top = 0,
        .Right = CInt(e.PageBounds.Width * 14.4),
        .Bottom = CInt(e.PageBounds.Height * 14.4)
    }

        ' A cpMin of 0 and a cpMax of -1 ask the control to lay out its whole text. The same
        ' printer HDC is used as both the render target and the measuring device.
        Dim fmt As New FORMATRANGE With {
        .chrg = New CHARRANGE With {.cpMin = 0, .cpMax = -1},
        .hdc = e.Graphics.GetHdc()
    }
        fmt.hdcTarget = fmt.hdc
        fmt.rc = marginRect
        fmt.rcPage = rectPage

        ' The structure is copied into unmanaged memory because SendMessage passes lParam as a raw
        ' pointer. That memory is freed and the HDC released right after the call.
        Dim lParam As IntPtr = Marshal.AllocCoTaskMem(Marshal.SizeOf(fmt))
        Marshal.StructureToPtr(fmt, lParam, False)

        ' A wParam of 1 tells the control to draw, not just measure. The returned index of the
        ' first character that did not fit is not used.
        SendMessage(printRTB.Handle, EM_FORMATRANGE, New IntPtr(1), lParam)

        Marshal.FreeCoTaskMem(lParam)
        e.Graphics.ReleaseHdc(fmt.hdc)

        ' Sending the message with zero arguments frees the formatting data the control cached for
        ' the previous call.
        SendMessage(printRTB.Handle, EM_FORMATRANGE, IntPtr.Zero, IntPtr.Zero)
        ' Only one page is ever requested, so text beyond the first page's height is not printed.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Expects PrepareKOT to have run. Sections are printed in order 1 to 4, each to the printer
    ''' named in its own text box, and only when its checkbox is ticked and its box holds text.
    ''' </summary>
    Private Sub PrintKOT()
        If SectionChk1.Checked AndAlso KOT1RTBox.Text.Trim() <> "" Then
            SilentPrintRTF(KOT1RTBox, Section1Printer.Text)
        End If

        If SectionChk2.Checked AndAlso KOT2RTBox.Text.Trim() <> "" Then
            SilentPrintRTF(KOT2RTBox, Section2Printer.Text)
        End If

        If SectionChk3.Checked AndAlso KOT3RTBox.Text.Trim() <> "" Then
            SilentPrintRTF(KOT3RTBox, Section3Printer.Text)
        End If

        If SectionChk4.Checked AndAlso KOT4RTBox.Text.Trim() <> "" Then
            SilentPrintRTF(KOT4RTBox, Section4Printer.Text)
        End If
    End Sub
    Private Sub OrderingTab_Enter(sender As Object, e As EventArgs) Handles OrderingTab.Enter
        ' The connection string is read from Form1's text box every time the tab is entered. The
        ' table is then filled using the literal "nothing" for order number, status and branch.
        Me.KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, "nothing", "nothing", "nothing")
    End Sub
    Private Sub FillByFillByOrderMainNoStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByFillByOrderMainNoStatusBranchToolStripButton.Click
        Try
            Me.KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderMainNoToolStripTextBox1.Text, StatusToolStripTextBox.Text, BranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByFillByOrderNoStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByFillByOrderNoStatusBranchToolStripButton.Click
        Try
            Me.KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderNoToolStripTextBox.Text, StatusToolStripTextBox1.Text, BranchToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' An exact, case-sensitive match on the role label's text decides whether the user gets
        ' in.
        If MdiMainFrm.UserRollLbl.Text <> "Admin" Then
            MsgBox("Admin only.")
            Exit Sub
        End If
        TabControl1.SelectedTab = SettingsTab
        TabControl3.SelectedTab = SettingsHomeTab
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedTab = HomeTab
    End Sub

    Private Sub QtyPleisBtn_Click(sender As Object, e As EventArgs) Handles QtyPleisBtn.Click
        If KOT_ItemsDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The cell is changed through late binding, and the totals are then recalculated from the
        ' grid.
        KOT_ItemsDataGridView.CurrentRow.Cells(16).Value += 1
        CalculateTotals()
    End Sub

    Private Sub QtyNegBtn_Click(sender As Object, e As EventArgs) Handles QtyNegBtn.Click
        ' Quantities of 1 or less are not lowered, but values above 1 are: 1.5 becomes 0.5.
        If Convert.ToDecimal(KOT_ItemsDataGridView.CurrentRow.Cells(16).Value) <= 1 Then Exit Sub
        KOT_ItemsDataGridView.CurrentRow.Cells(16).Value -= 1
        CalculateTotals()
    End Sub

    Private Sub WeightBtn_Click(sender As Object, e As EventArgs) Handles WeightBtn.Click
        ' RowCount is an Integer, so VB converts the string "0" before comparing.
        If KOT_ItemsDataGridView.RowCount = "0" Then
            Exit Sub
        End If

        QtyPOSFrm.Show()
        QtyPOSFrm.TopMost = True
    End Sub

    Private Sub PriceBtn_Click(sender As Object, e As EventArgs) Handles PriceBtn.Click
        If KOT_ItemsDataGridView.RowCount = "0" Then
            Exit Sub
        End If

        RatePOSFrm.Show()
        RatePOSFrm.RadioButton2.Visible = False
        RatePOSFrm.TopMost = True
    End Sub

    Private Sub btndelline_Click(sender As Object, e As EventArgs) Handles btndelline.Click
        If KOT_ItemsDataGridView.RowCount = "0" Then
            Exit Sub
        End If
        ' The row is removed through the binding source so that the bound grid and the data table
        ' stay in step, and the totals are then recalculated.
        KOT_ItemsBindingSource.RemoveCurrent()
        CalculateTotals()
    End Sub

    Private Sub NotesBtn_Click(sender As Object, e As EventArgs) Handles NotesBtn.Click
        If KOT_ItemsDataGridView.RowCount = "0" Then
            Exit Sub
        End If

        ' The selected row's item name (column 11) is passed into the note form before it is
        ' shown.
        NoteFrm2.ItemNameTxt.Text = KOT_ItemsDataGridView.CurrentRow.Cells(11).Value
        NoteFrm2.TopMost = True
        NoteFrm2.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TabControl1.SelectedTab = SettingsTab
        TabControl3.SelectedTab = SettingsHomeTab
    End Sub

    Private Sub SectionBtn_Click(sender As Object, e As EventArgs) Handles SectionBtn.Click
        KOT_OrderSectionFrm.Show()
        KOT_OrderSectionFrm.TopMost = True
    End Sub

    Private Sub KOTSettingBtn_Click(sender As Object, e As EventArgs) Handles KOTSettingBtn.Click
        TabControl3.SelectedTab = KotSettingsTab
        CenterPanel()
    End Sub

    Private Sub TakeNewOrderBtn_Click(sender As Object, e As EventArgs) Handles TakeNewOrderBtn.Click
        TabControl2.SelectedTab = OrderingTab
        ColorRows()
    End Sub

    Private Sub BacktoHomeBtn_Click(sender As Object, e As EventArgs) Handles BacktoHomeBtn.Click
        TabControl1.SelectedTab = HomeTab
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Loads the Serving items for the selected order's main number (column 19) in the current
    ''' branch. It then sums column 20 of KOT_ItemsDataGridView1 into Total2LBL.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        If RadioButton1.Checked = True Then

            Me.KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value, "Serving", MdiMainFrm.branchlbl.Text)
            Dim total As Decimal
            total = 0.000
            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                If Not row.IsNewRow Then
                    ' Nothing and DBNull cells are skipped. Val reads the leading number with "."
                    ' as the decimal point and gives 0 for text that is not a number, so 1.5 and
                    ' 2.25 show as "3.750".
                    If row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                        total += Val(row.Cells(20).Value)
                    End If
                End If
            Next
            ' Show in label
            Total2LBL.Text = total.ToString("0.000")

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Works like RadioButton1_Click, but filters by the selected order's number (column 1) instead
    ''' of its main number.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        If RadioButton2.Checked = True Then

            Me.KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value, "Serving", MdiMainFrm.branchlbl.Text)
            Dim total As Decimal
            total = 0.000
            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                If Not row.IsNewRow Then
                    If row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                        total += Val(row.Cells(20).Value)
                    End If
                End If
            Next
            ' Show in label
            Total2LBL.Text = total.ToString("0.000")

        End If
    End Sub

    Private Sub KOT_ItemsDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles KOT_ItemsDataGridView1.CellContentClick

    End Sub

    Private Sub KOT_OrdersV2DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles KOT_OrdersV2DataGridView.CellContentClick

    End Sub
End Class
