' Computes a stock balance for each transaction row, exports the grid to Excel, filters the
' supplier list as the user types, and saves the report as a PDF to share through WhatsApp. The
' stock button walks the binding source from the first row. For each row it sums quantities in and
' out between OldDt and that row's date, then writes the difference back into the row. The send
' button builds a folder under the startup path and names the file from the selected ledger and
' the date range. It shares the file only after the PDF has been written.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO

Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start of every balance window in StockBtn_Click, read again for each row.
    ''' </summary>
    Friend WithEvents OldDt As DateTimePicker
    ''' <summary>
    ''' The first cell of the current row gives the ledger name used in the PDF file name.
    ''' </summary>
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView

    Private Sub StockBtn_Click(sender As Object, e As EventArgs) Handles StockBtn.Click
        Dim rowCount As Integer = TransactionsTBLDataGridView.RowCount
        ' The loop reads CurrentRow, not row i, so the position must start at the first row and be
        ' moved by the binding source on each pass.
        TransactionsTBLBindingSource.MoveFirst()

        For i As Integer = 1 To rowCount ' Access every row
            Dim oldDate As Date = OldDt.Value
            ' Cell 0 ends the window, and BETWEEN includes both ends. Because the parameters are
            ' SqlDbType.Date, any time of day is dropped from both bounds.
            Dim currentdate As Date = Convert.ToDateTime(TransactionsTBLDataGridView.CurrentRow.Cells(0).Value)
            Dim branch As String = TransactionsTBLDataGridView.CurrentRow.Cells(1).Value.ToString
            Dim itemCode As String = TransactionsTBLDataGridView.CurrentRow.Cells(14).Value.ToString
            Dim MBatch As Object = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
            ' A batch that is Nothing, DBNull or only spaces drops the batch filter, so the sums
            ' cover every batch of the item.
            Dim noBatch As Boolean = (MBatch Is Nothing OrElse IsDBNull(MBatch) OrElse MBatch.ToString.Trim = "")

            ' Each row opens its own connection, which is disposed at the end of that pass.
            Using con10 = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con10.Open()
                Dim resultQt As Integer
                Dim query As String
                Dim query2 As String

                If noBatch Then
                    query = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"
                Else
                    query = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode"
                End If

                Using cmd101 = New SqlCommand(query, con10)
                    cmd101.Parameters.Add("@StartDate", SqlDbType.Date).Value = oldDate
                    cmd101.Parameters.Add("@EndDate", SqlDbType.Date).Value = currentdate
                    cmd101.Parameters.Add("@Branch", SqlDbType.VarChar).Value = branch
                    cmd101.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = itemCode
                    If Not noBatch Then
                        cmd101.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = MBatch.ToString
                    End If

                    Dim inScalar = cmd101.ExecuteScalar
                    ' SUM gives NULL when no row matches, which arrives as DBNull and is counted
                    ' as 0.
                    resultQt = If(Not IsDBNull(inScalar) AndAlso inScalar IsNot Nothing, Convert.ToInt32(inScalar), 0)

                    If noBatch Then
                        query2 = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"
                    Else
                        query2 = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode"
                    End If

                    Using cmd102 = New SqlCommand(query2, con10)
                        cmd102.Parameters.Add("@StartDate", SqlDbType.Date).Value = oldDate
                        cmd102.Parameters.Add("@EndDate", SqlDbType.Date).Value = currentdate
                        cmd102.Parameters.Add("@Branch", SqlDbType.VarChar).Value = branch
                        cmd102.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = itemCode
                        If Not noBatch Then
                            cmd102.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = MBatch.ToString
                        End If

                        Dim outScalar = cmd102.ExecuteScalar
                        Dim resultQt2 As Integer = If(Not IsDBNull(outScalar) AndAlso outScalar IsNot Nothing, Convert.ToInt32(outScalar), 0)
                        ' For example, 120 in and 45 out stores 75 in cell 56 of the current row.
                        TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = resultQt - resultQt2

                    End Using
                End Using
                con10.Close()
            End Using

            ' This advances CurrentRow for the next pass. The loop count comes from rowCount,
            ' taken before the loop.
            TransactionsTBLBindingSource.MoveNext()
        Next
    End Sub
    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(TransactionsTBLDataGridView)
    End Sub

    Private Sub Panel13_Paint(sender As Object, e As PaintEventArgs) Handles Panel13.Paint

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' The supplier type condition is fixed, and the typed text matches any part of LedName.
        ' Single quotes are doubled so an apostrophe does not end the filter's string literal.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'" & "and LedName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
    End Sub
    ''' <summary>
    ''' Renders the local report as PDF bytes and overwrites any file at outputPath. An error is
    ''' shown and gives False, so the caller shares no file that was not written.
    ''' </summary>
    Private Function ExportReportToPDF(reportViewer As Microsoft.Reporting.WinForms.ReportViewer, outputPath As String) As Boolean
        Try
            Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            Dim streamids As String() = Nothing
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = "pdf"

            Dim renderedBytes As Byte()
            ' Device info is Nothing. mimeType, encoding, extension, streamids and warnings are
            ' output arguments that Render fills.
            renderedBytes = DirectCast(reportViewer.LocalReport, Microsoft.Reporting.WinForms.Report).Render(
            "PDF", Nothing, mimeType, encoding, extension, streamids, warnings)

            File.WriteAllBytes(outputPath, renderedBytes)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PDF")
        End Try
    End Function
    ''' <summary>
    ''' Puts the saved path on the clipboard for pasting, then opens a WhatsApp send link with the
    ''' number as typed in LedMobNoTextBox.
    ''' </summary>
    Private Sub OpenWhatsAppWithFile(savePath As String)
        Try
            ' Copy the file path to the clipboard for easy pasting in WhatsApp
            Clipboard.SetText(savePath)

            ' Open WhatsApp
            Dim wb As New WebBrowser
            Dim phoneNumber As String = LedMobNoTextBox.Text
            Dim msg As String = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience."
            ' Spaces in the message become '+', so "Hello, please" is sent as "Hello,+please".
            wb.Navigate("whatsapp://send?phone=" & phoneNumber & "&text=" & msg.Replace(" ", "+") & "")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub send_Click(sender As Object, e As EventArgs) Handles send.Click
        ' PDFs go into Documents\Rebate Analysis beside the executable. Each folder is created
        ' only when it is missing.
        Dim startupPath As String = Application.StartupPath
        Dim documentFolder As String = "Documents" ' Add your desired PDF path name here
        Dim documentFolderPath As String = Path.Combine(startupPath, documentFolder)

        If Not Directory.Exists(documentFolderPath) Then
            Directory.CreateDirectory(documentFolderPath)
        End If

        Dim PDFFolder As String = "Rebate Analysis" ' Add your desired PDF path name here
        Dim PDFFolderPath As String = Path.Combine(documentFolderPath, PDFFolder)

        If Not Directory.Exists(PDFFolderPath) Then
            Directory.CreateDirectory(PDFFolderPath)
        End If

        ' Export and sharing run only on a 64-bit OS. Otherwise a message is shown, although the
        ' folders have already been created.
        If Environment.Is64BitOperatingSystem Then
            Dim LedName As String = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value.ToString
            ' This gives a file name such as "<LedName> dd-MM-yyyy To dd-MM-yyyy.pdf", so the same
            ' ledger and range overwrite the earlier file.
            Dim dateSet As String = DateTimePicker1.Value.ToString("dd-MM-yyyy") & " To " & DateTimePicker2.Value.ToString("dd-MM-yyyy")

            Dim pdfFileName As String = LedName & " " & dateSet & ".pdf"
            Dim pdfPath As String = Path.Combine(PDFFolderPath, pdfFileName)

            ' Sharing follows only when the export returned True.
            If ExportReportToPDF(ReportViewer1, pdfPath) Then OpenWhatsAppWithFile(pdfPath)
        Else
            MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported")
        End If
    End Sub

End Class
End Namespace
