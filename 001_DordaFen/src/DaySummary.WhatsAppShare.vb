Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' The button reads "Close Shift" only when StatusLabel1 is exactly "Open" (case-sensitive);
    ''' any other value, including empty, gives "Show Report".
    ''' </summary>
    Private Sub StatusTextBox_TextChanged(sender As Object, e As EventArgs) Handles StatusTextBox.TextChanged

        If Me.StatusLabel1.Text = "Open" Then
            Me.CloseAndShowBtn.Text = "Close Shift"
        Else
            Me.CloseAndShowBtn.Text = "Show Report"
        End If
    End Sub

    Private Function ExportReportToPDF(reportViewer As ReportViewer, outputPath As String) As Boolean
        ' A render or write failure is shown and gives False. An existing file at outputPath is
        ' overwritten.
        Try
            Dim warnings() As Warning = Nothing
            Dim streamIds() As String = Nothing
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = "pdf"

            ' Render the report to a PDF
            Dim pdfBytes As Byte() = reportViewer.LocalReport.Render(
            "PDF", Nothing, mimeType, encoding, extension, streamIds, warnings)

            ' Save the file to the specified path
            File.WriteAllBytes(outputPath, pdfBytes)
            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PDF")
        End Try
    End Function

    Private Sub OpenWhatsAppWithFile(savePath As String)

        Try

            ' The chat link carries only text, so the PDF path goes on the clipboard for the user
            ' to attach. SetText throws on an empty path, which skips the navigation below.
            System.Windows.Forms.Clipboard.SetText(savePath)

            Dim browser As New WebBrowser()
            Dim phoneNumber As String = "973"
            Dim msgText As String = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience."
            ' Only spaces become "+", so the message must not contain "&", "#" or other characters
            ' that have meaning in a query string.
            browser.Navigate("whatsapp://send?phone=" + phoneNumber + "&text=" + msgText.Replace(" ", "+") + "")

        Catch ex As Exception
        End Try

    End Sub

    Private Sub WhatsAppSend_Click(sender As Object, e As EventArgs) Handles WhatsAppSend.Click


        Dim appPath As String = Application.StartupPath
        Dim documentsFolder As String = System.IO.Path.Combine(appPath, "Documents")
        If Not Directory.Exists(documentsFolder) Then
            Directory.CreateDirectory(documentsFolder)
        End If

        ' Create the 'Rebate Analysis' folder inside 'Documents' if it doesn't exist
        Dim invoicesFolder As String = System.IO.Path.Combine(documentsFolder, "Rebate Analysis")
        If Not Directory.Exists(invoicesFolder) Then
            Directory.CreateDirectory(invoicesFolder)
        End If


        If Environment.Is64BitOperatingSystem Then

            If Me.RadioButton1.Checked Then
                ' Define the full path for the PDF file
                Dim pdfFileName As String = "Day Summary " + " " + Me.StartDate.Value.ToString("dd-MM-yyyy") + " To " + Me.EndDate.Value.ToString("dd-MM-yyyy") + ".pdf"
                Dim pdfFilePath As String = System.IO.Path.Combine(invoicesFolder, pdfFileName)

                ' Export the report to a PDF file; once written, open WhatsApp and copy its path
                If ExportReportToPDF(Me.ReportViewer1, pdfFilePath) Then OpenWhatsAppWithFile(pdfFilePath)

            End If

            If Me.RadioButton2.Checked Then
                ' Define the full path for the PDF file
                Dim pdfFileName As String = "Shift Summary - " + Me.UserNameLabel1.Text + " " + " Shift ID - " + Me.ShiftIDLabel1.Text + ".pdf"
                Dim pdfFilePath As String = System.IO.Path.Combine(invoicesFolder, pdfFileName)

                ' Export the report to a PDF file; once written, open WhatsApp and copy its path
                If ExportReportToPDF(Me.ReportViewer1, pdfFilePath) Then OpenWhatsAppWithFile(pdfFilePath)

            End If

        Else
            MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported")
        End If
    End Sub

    Private Sub FillByTShiftIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByTShiftIDToolStripButton.Click
        Try
            ' CInt throws on empty or non-numeric text, and the catch shows that as a message.
            Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, CInt(Me.TShiftIDToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ShowReportWhithouCloseChk_CheckedChanged(sender As Object, e As EventArgs) Handles ShowReportWhithouCloseChk.CheckedChanged

        ' Clearing the box raises this handler again, but the Checked test then fails, so it does
        ' not loop.
        If Me.ShowReportWhithouCloseChk.Checked AndAlso Not My.Forms.MdiMainFrm.UserRollLbl.Text = "Admin" Then
            Me.ShowReportWhithouCloseChk.Checked = False
            MsgBox("Admin only.")
        End If

    End Sub


End Class
