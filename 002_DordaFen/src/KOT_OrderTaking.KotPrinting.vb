' Builds kitchen order tickets for up to four kitchen sections from the item rows loaded in
' KOT_ItemsDataGridView, prints them to each section's printer with no dialog, and marks served
' orders as "Vacant" in the database. PrepareKOT fills the four RichTextBoxes, and PrintKOT then
' reads them, so PrepareKOT must run first. PrintKOT passes each box to SilentPrintRTF, which
' stores it in the form-level printRTB field so that PrintDoc_PrintPage can render it through the
' EM_FORMATRANGE message. Button1 and Button3 load the serving items and set the order and item
' rows to "Vacant". They then set ordernotemp before calling SaveKOT_OrdersV2, which reads it, and
' finally call AddToSales.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the same header into all four section boxes, then appends each grid row to the box
    ''' whose section label matches the row's section cell. A box that ends up with no items is
    ''' cleared, so PrintKOT will skip it.
    ''' </summary>
    Private Sub PrepareKOT()
        Try
            KOT1RTBox.Clear()
            KOT2RTBox.Clear()
            KOT3RTBox.Clear()
            KOT4RTBox.Clear()

            ' With no rows the boxes stay empty, so a later PrintKOT prints nothing.
            If KOT_ItemsDataGridView.Rows.Count = 0 Then Exit Sub

            ' 🔹 Header Data (from first row)
            Dim firstRow As DataGridViewRow = KOT_ItemsDataGridView.Rows(0)
            ' All header values come from the first row only, so every row in the grid is treated
            ' as one order. A missing value in any of these cells makes ToString throw, which the
            ' Catch reports. The customer cell is the exception: the ?. and & "" turn a missing
            ' customer into an empty string.
            Dim hdrMainNo As String = firstRow.Cells(6).Value.ToString()
            Dim hdrOrderNo As String = firstRow.Cells(2).Value.ToString()
            ' The order date is shown as day/month/year with a 12-hour clock and an AM/PM marker.
            Dim hdrDate As String = CDate(firstRow.Cells(1).Value).ToString("dd/MM/yyyy hh:mm tt") 'Order Date
            Dim hdrUser As String = firstRow.Cells(21).Value.ToString() 'Order takenBy
            Dim hdrWaiter As String = firstRow.Cells(4).Value.ToString()
            Dim hdrCustomer As String = (firstRow.Cells(22).Value?.ToString() & "")
            Dim hdrNote As String = firstRow.Cells(24).Value.ToString()
            ' Define RichTextBoxes and section names
            Dim kotBoxes() As RichTextBox = {KOT1RTBox, KOT2RTBox, KOT3RTBox, KOT4RTBox}
            ' These label texts are both the printed ticket titles and the keys that item rows are
            ' matched against below. A row whose section text equals none of them appears on no
            ' ticket.
            Dim sectionNames() As String = {Section1.Text, Section2.Text, Section3.Text, Section4.Text}

            ' The header is written into every box before it is known whether that section has
            ' items. Empty sections are wiped again after the item loop.
            For i As Integer = 0 To kotBoxes.Length - 1
                Dim rtb As RichTextBox = kotBoxes(i)
                rtb.Clear()

                ' Print Kitchen Name (Large Font)
                AppendTextFormat(rtb, sectionNames(i), 25, True, HorizontalAlignment.Center, 0)

                AppendTextFormat(rtb, "============================================", 8, False, HorizontalAlignment.Center, 0)

                ' Print Header Details (Small Font)
                AppendTextFormat(rtb, hdrMainNo, 18, True, HorizontalAlignment.Center, 0)
                AppendTextFormat(rtb, "Ticket : " & hdrOrderNo, 16, True, HorizontalAlignment.Center, 0)
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                AppendTextFormat(rtb, "Date   : " & hdrDate, 12, False, HorizontalAlignment.Left, 0)
                AppendTextFormat(rtb, "User   : " & hdrUser, 12, False, HorizontalAlignment.Left, 0)
                AppendTextFormat(rtb, "Waiter : " & hdrWaiter, 12, False, HorizontalAlignment.Left, 0)
                AppendTextFormat(rtb, "Cust.  : " & hdrCustomer, 12, False, HorizontalAlignment.Left, 0)

                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                ' The note line and its extra separator appear only when the note cell holds
                ' non-empty text.
                If hdrNote <> "" Then
                    AppendTextFormat(rtb, "Note   : " & hdrNote, 15, False, HorizontalAlignment.Left, 0)
                End If
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                ' Column Headers (optional)
                AppendTextFormat(rtb, "QTY   ITEM", 13, True, HorizontalAlignment.Left, 0)
                AppendTextFormat(rtb, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
            Next
            ' 🔹 Track item counts by section
            Dim itemCount1 As Integer = 0
            Dim itemCount2 As Integer = 0
            Dim itemCount3 As Integer = 0
            Dim itemCount4 As Integer = 0
            ' 🔹 Loop through items
            For Each drow As DataGridViewRow In KOT_ItemsDataGridView.Rows
                ' The grid's placeholder row for adding new rows holds no values and is skipped.
                If drow.IsNewRow Then Continue For

                ' Matching against the section labels is an exact, case-sensitive string
                ' comparison. Only the cell value is trimmed, not the label text.
                Dim section As String = drow.Cells(14).Value.ToString().Trim()
                Dim QTY As String = drow.Cells(11).Value.ToString().Trim()
                Dim itemdes As String = drow.Cells(16).Value.ToString().Trim()

                ' 🔹 Format item line
                Dim itemLine As String = itemdes.PadRight(5) & QTY
                ' 🔹 Place in correct RichTextBox & Increment count
                If section = Section1.Text Then
                    AppendTextFormat(KOT1RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    itemCount1 += 1
                ElseIf section = Section2.Text Then
                    AppendTextFormat(KOT2RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    itemCount2 += 1
                ElseIf section = Section3.Text Then
                    AppendTextFormat(KOT3RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    itemCount3 += 1
                ElseIf section = Section4.Text Then
                    AppendTextFormat(KOT4RTBox, itemLine, 14, False, HorizontalAlignment.Left, 1)
                    itemCount4 += 1
                End If
            Next
            ' 🔹 Display item count at the end of each RichTextBox
            If itemCount1 > 0 Then
                AppendTextFormat(KOT1RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                AppendTextFormat(KOT1RTBox, "Items : " & itemCount1, 12, True, HorizontalAlignment.Left, 0)
                AppendTextFormat(KOT1RTBox, ".", 8, False, HorizontalAlignment.Center, 0)
            Else
                KOT1RTBox.Clear()
            End If
            If itemCount2 > 0 Then
                AppendTextFormat(KOT2RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                AppendTextFormat(KOT2RTBox, "Items : " & itemCount2, 12, True, HorizontalAlignment.Left, 0)
                AppendTextFormat(KOT2RTBox, ".", 8, False, HorizontalAlignment.Center, 0)
            Else
                KOT2RTBox.Clear()
            End If
            If itemCount3 > 0 Then
                AppendTextFormat(KOT3RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                AppendTextFormat(KOT3RTBox, "Items : " & itemCount3, 12, True, HorizontalAlignment.Left, 0)
                AppendTextFormat(KOT3RTBox, ".", 8, False, HorizontalAlignment.Center, 0)
            Else
                KOT3RTBox.Clear()
            End If
            If itemCount4 > 0 Then
                AppendTextFormat(KOT4RTBox, "--------------------------------------", 10, False, HorizontalAlignment.Center, 0)
                AppendTextFormat(KOT4RTBox, "Items : " & itemCount4, 12, True, HorizontalAlignment.Left, 0)
                AppendTextFormat(KOT4RTBox, ".", 8, False, HorizontalAlignment.Center, 0)
            Else
                KOT4RTBox.Clear()
            End If

        Catch ex As Exception
            ' Any failure while building the tickets, such as a missing cell value or an
            ' unparsable date, is only shown as a message. The boxes keep whatever had been
            ' appended before the failure.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps an item name into lines of at most MaxItemLength characters, breaking at the last
    ''' space where possible. The padded quantity goes on the first line and continuation lines are
    ''' indented by the same five spaces. For example, Qty "2", Item "Chicken Fried Rice" and
    ''' MaxItemLength 10 give "2    Chicken" and then "     Fried Rice".
    ''' </summary>
    Private Function FormatKOTItem(Qty As String, Item As String, MaxItemLength As Integer) As String
        Dim qtyPadded As String = Qty.PadRight(5)
        Dim spacePlaceholder As String = Space(qtyPadded.Length)
        Dim formattedLines As String = ""
        Dim remaining As String = Item.Trim()

        While remaining.Length > MaxItemLength
            ' LastIndexOf searches backward starting at index MaxItemLength, so a space exactly at
            ' that index still counts. When there is no usable space, cutIndex falls back to
            ' MaxItemLength and splits the word. MaxItemLength must be at least 1 for each pass to
            ' shorten remaining.
            Dim cutIndex As Integer = remaining.LastIndexOf(" "c, MaxItemLength)
            If cutIndex <= 0 Then cutIndex = MaxItemLength

            If formattedLines = "" Then
                formattedLines = qtyPadded & remaining.Substring(0, cutIndex).Trim()
            Else
                formattedLines &= Environment.NewLine & spacePlaceholder & remaining.Substring(0, cutIndex).Trim()
            End If

            remaining = remaining.Substring(cutIndex).Trim()
        End While

        ' An empty or all-space item skips both the loop and this block, so the result is an empty
        ' string with no quantity.
        If remaining <> "" Then
            If formattedLines = "" Then
                formattedLines = qtyPadded & remaining
            Else
                formattedLines &= Environment.NewLine & spacePlaceholder & remaining
            End If
        End If

        Return formattedLines
    End Function

    ''' <summary>
    ''' Prints one RichTextBox to the named printer without a print dialog. A null box, blank text
    ''' or blank printer name returns before any printing starts.
    ''' </summary>
    Private Sub SilentPrintRTF(rtb As RichTextBox, PrinterName As String)

        ' Guard-safe: do nothing if empty
        If rtb Is Nothing Then Exit Sub
        If String.IsNullOrWhiteSpace(rtb.Text) Then Exit Sub
        If String.IsNullOrWhiteSpace(PrinterName) Then Exit Sub

        ' PrintDoc_PrintPage reads the box from this field rather than from its arguments, so the
        ' field must be set before Print runs.
        printRTB = rtb

        PrintDoc = New PrintDocument()
        With PrintDoc
            .PrinterSettings.PrinterName = PrinterName
            ' StandardPrintController prints without the progress dialog that a WinForms
            ' PrintDocument shows by default.
            .PrintController = New StandardPrintController()
            ' Margins are in hundredths of an inch, in the order left, right, top, bottom. This
            ' gives 0.1 inch at each side and none at the top or bottom.
            .DefaultPageSettings.Margins = New Margins(10, 10, 0, 0)
            .OriginAtMargins = False
            .DefaultPageSettings.Landscape = False
        End With

        AddHandler PrintDoc.PrintPage, AddressOf PrintDoc_PrintPage

        Try
            ' Print runs synchronously, raising PrintPage before it returns. An unknown printer
            ' name makes it throw, which the Catch reports.
            PrintDoc.Print()

        Catch ex As Exception
            ' The ticket did not reach its printer, so the user is told which one.
            MessageBox.Show(PrinterName & ": " & ex.Message)
        Finally
            ' The handler is removed and the document disposed even after a failure, so every call
            ' starts with a fresh PrintDocument that has exactly one PrintPage handler.
            RemoveHandler PrintDoc.PrintPage, AddressOf PrintDoc_PrintPage
            PrintDoc.Dispose()
            PrintDoc = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Renders the whole of printRTB onto the printer page with EM_FORMATRANGE. That message
    ''' measures in twips, 1440 per inch.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(sender As Object, e As PrintPageEventArgs)
        Dim format As New FORMATRANGE()
        Dim marginRect As New RECT()
        Dim pageBounds As New RECT()

        ' Set printable area based on user's page margin settings
        marginRect.Left = CInt(e.MarginBounds.Left * 14.4)
        marginRect.Top = CInt(e.MarginBounds.Top * 14.4)
        marginRect.Right = CInt(e.MarginBounds.Right * 14.4)
        marginRect.Bottom = CInt(e.MarginBounds.Bottom * 14.4)

        ' Set the full page bounds
        pageBounds.Left = 0
        pageBounds.Top = 0
        ' A page 300 hundredths of an inch wide becomes 4320 twips.
        pageBounds.Right = CInt(e.PageBounds.Width * 14.4)
        pageBounds.Bottom = CInt(e.PageBounds.Height * 14.4)

        format.chrg.cpMin = 0
        ' A character range from 0 to -1 means the whole text of the control.
        format.chrg.cpMax = -1
        ' GetHdc locks the Graphics object until ReleaseHdc is called. Using the same DC as the
        ' target makes the control lay text out for the printer.
        format.hdc = e.Graphics.GetHdc()
        format.hdcTarget = format.hdc
        format.rc = marginRect
        format.rcPage = pageBounds

        ' The message takes a pointer to FORMATRANGE, so the structure is copied into unmanaged
        ' memory here. That memory is freed right after the call.
        Dim lParam As IntPtr = Runtime.InteropServices.Marshal.AllocCoTaskMem(Runtime.InteropServices.Marshal.SizeOf(format))
        Runtime.InteropServices.Marshal.StructureToPtr(format, lParam, False)

        ' A wParam of 1 tells the control to render rather than only measure. The return value is
        ' not checked and HasMorePages is set to False, so each ticket prints as a single page.
        SendMessage(printRTB.Handle, EM_FORMATRANGE, New IntPtr(1), lParam)

        Runtime.InteropServices.Marshal.FreeCoTaskMem(lParam)
        e.Graphics.ReleaseHdc(format.hdc)

        ' Sending EM_FORMATRANGE with a zero lParam frees the formatting data the control cached
        ' for the previous call.
        SendMessage(printRTB.Handle, EM_FORMATRANGE, IntPtr.Zero, IntPtr.Zero)

        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' EM_FORMATRANGE is WM_USER (&amp;H400) plus 57.
    ''' </summary>
    Const EM_FORMATRANGE As Integer = &H439 ' 1081 decimal

    ''' <summary>
    ''' Prints each section whose checkbox is ticked and whose box holds non-blank text, using the
    ''' printer name typed for that section. SilentPrintRTF catches its own print errors, so a
    ''' failing printer does not stop the later sections.
    ''' </summary>
    Private Sub PrintKOT()

        If SectionChk1.Checked = True Then
            If KOT1RTBox.Text.Trim = "" Then
            Else
                SilentPrintRTF(KOT1RTBox, Section1Printer.Text)
            End If
        End If

        If SectionChk2.Checked = True Then
            If KOT2RTBox.Text.Trim = "" Then
            Else
                SilentPrintRTF(KOT2RTBox, Section2Printer.Text)
            End If
        End If

        If SectionChk3.Checked = True Then
            If KOT3RTBox.Text.Trim = "" Then
            Else
                SilentPrintRTF(KOT3RTBox, Section3Printer.Text)
            End If
        End If

        If SectionChk4.Checked = True Then
            If KOT4RTBox.Text.Trim = "" Then
            Else
                SilentPrintRTF(KOT4RTBox, Section4Printer.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the serving items for the selected order's number and the current branch, then sets
    ''' that order and its items to "Vacant". No exception handling is present, and a row must be
    ''' selected in KOT_OrdersV2DataGridView.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value, "Serving", MdiMainFrm.branchlbl.Text)

        Dim ordermainnotemp As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString
        Dim ordernotemp2 As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value.ToString
        Dim branchtemp As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(2).Value.ToString

        ' The two updates use separate connections and no transaction, so each one commits on its
        ' own. The order key used here is main number, order number and the branch from grid cell
        ' 2, not the branch label used for the fill.
        Using connection As New SqlConnection(Form1.DTConText.Text)

            connection.Open()

            Dim updateQuery As String = "UPDATE KOT_OrdersV2 SET OrderStatus = @OrderStatus WHERE OrderMainNo = @OrderMainNo AND OrderNo = @OrderNo AND Branch = @Branch"

            Using command As New SqlCommand(updateQuery, connection)
                command.Parameters.AddWithValue("@OrderStatus", "Vacant")
                command.Parameters.AddWithValue("@OrderMainNo", ordermainnotemp)
                command.Parameters.AddWithValue("@OrderNo", ordernotemp2)
                command.Parameters.AddWithValue("@Branch", branchtemp)
                command.ExecuteNonQuery()
            End Using
        End Using

        Using connection As New SqlConnection(Form1.DTConText.Text)

            connection.Open()

            Dim updateQuery As String = "UPDATE KOT_Items SET Status = @Status WHERE OrderMainNo = @OrderMainNo AND OrderNo = @OrderNo AND Branch = @Branch"

            Using command As New SqlCommand(updateQuery, connection)
                command.Parameters.AddWithValue("@Status", "Vacant")
                command.Parameters.AddWithValue("@OrderMainNo", ordermainnotemp)
                command.Parameters.AddWithValue("@OrderNo", ordernotemp2)
                command.Parameters.AddWithValue("@Branch", branchtemp)
                command.ExecuteNonQuery()
            End Using
        End Using

        ' SaveKOT_OrdersV2 converts ordernotemp to an Integer, so it must be set before that call
        ' and must hold a numeric main order number.
        ordernotemp = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString

        SaveKOT_OrdersV2()

        AddToSales()
    End Sub

    ''' <summary>
    ''' Loads the serving items for the whole main order, then walks every row of the orders grid
    ''' from the first and sets each order and its items to "Vacant".
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value, "Serving", MdiMainFrm.branchlbl.Text)

        ' Adding 1 here and subtracting 1 in the loop bound gives one pass per grid row. For
        ' example, 3 rows give rowcount 4 and passes i = 1 to 3.
        Dim rowcount As Integer = KOT_OrdersV2DataGridView.RowCount + 1
        KOT_OrdersV2BindingSource.MoveFirst()
        For i As Integer = 1 To Val(rowcount) - 1

            ' The values are read from CurrentRow, so this depends on the grid's current row
            ' following the binding source position moved at the end of each pass.
            Dim ordermainnotemp As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString
            Dim ordernotemp2 As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value.ToString
            Dim branchtemp As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(2).Value.ToString

            Using connection As New SqlConnection(Form1.DTConText.Text)

                connection.Open()

                Dim updateQuery As String = "UPDATE KOT_OrdersV2 SET OrderStatus = @OrderStatus WHERE OrderMainNo = @OrderMainNo AND OrderNo = @OrderNo AND Branch = @Branch"

                Using command As New SqlCommand(updateQuery, connection)
                    command.Parameters.AddWithValue("@OrderStatus", "Vacant")
                    command.Parameters.AddWithValue("@OrderMainNo", ordermainnotemp)
                    command.Parameters.AddWithValue("@OrderNo", ordernotemp2)
                    command.Parameters.AddWithValue("@Branch", branchtemp)
                    command.ExecuteNonQuery()
                End Using
            End Using

            Using connection As New SqlConnection(Form1.DTConText.Text)

                connection.Open()

                Dim updateQuery As String = "UPDATE KOT_Items SET Status = @Status WHERE OrderMainNo = @OrderMainNo AND OrderNo = @OrderNo AND Branch = @Branch"

                Using command As New SqlCommand(updateQuery, connection)
                    command.Parameters.AddWithValue("@Status", "Vacant")
                    command.Parameters.AddWithValue("@OrderMainNo", ordermainnotemp)
                    command.Parameters.AddWithValue("@OrderNo", ordernotemp2)
                    command.Parameters.AddWithValue("@Branch", branchtemp)
                    command.ExecuteNonQuery()
                End Using
            End Using
            ' On the last row MoveNext leaves the position unchanged, so CurrentRow below refers
            ' to the last order.
            KOT_OrdersV2BindingSource.MoveNext()
        Next

        ordernotemp = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString

        SaveKOT_OrdersV2()

        AddToSales()
    End Sub

    ''' <summary>
    ''' Reloads the orders still "Serving" for the main order selected in
    ''' KOT_OrderSectionHeadDataGridView. If none remain, the section head row whose SN equals
    ''' ordernotemp is set to "Vacant".
    ''' </summary>
    Private Sub SaveKOT_OrdersV2()
        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")

        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            ' This is an implicit String-to-Integer conversion, which throws when ordernotemp is
            ' not numeric.
            Dim ordertoempty As Integer = ordernotemp
            Using connection As New SqlConnection(Form1.DTConText.Text)

                connection.Open()

                Dim updateQuery As String = "UPDATE KOT_OrderSectionHead SET Status = @Status WHERE SN = @SN"

                Using command As New SqlCommand(updateQuery, connection)
                    command.Parameters.AddWithValue("@Status", "Vacant")
                    command.Parameters.AddWithValue("@SN", ordertoempty)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End If
    End Sub

    Private Sub OrderingTab_Enter(sender As Object, e As EventArgs) Handles OrderingTab.Enter
        KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads items whose main number, status and branch all equal the literal "nothing". This
        ' replaces items left over from a previously handled order.
        KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, "nothing", "nothing", "nothing")
    End Sub

    Private Sub FillByFillByOrderMainNoStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByFillByOrderMainNoStatusBranchToolStripButton.Click
        Try
            ' Fills the items using the filters typed into the toolstrip boxes. It uses whatever
            ' connection string the adapter already has, and failures are shown as a message.
            KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderMainNoToolStripTextBox1.Text, StatusToolStripTextBox.Text, BranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByFillByOrderNoStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByFillByOrderNoStatusBranchToolStripButton.Click
        Try
            ' Same as the button above, but it filters by order number instead of main order
            ' number.
            KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderNoToolStripTextBox.Text, StatusToolStripTextBox1.Text, BranchToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
End Namespace
