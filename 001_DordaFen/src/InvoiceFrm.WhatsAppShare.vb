Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Data.OleDb

Partial Public Class InvoiceFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TransactionSingleTBLDataGridView As DataGridView
    Friend WithEvents VcNameTxt As TextBox
    Friend WithEvents PageSize As CheckBox
    Friend WithEvents PageSizeTemplateComboBox As ComboBox
    Friend WithEvents LedNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents send As Button
    Friend WithEvents LedMobNoTextBox1 As TextBox

    Private Sub FillByEqlLedNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, and each change saves the settings.
    ''' </summary>
    Private Sub A5VerticalBtn_CheckedChanged(sender As Object, e As EventArgs) Handles A5VerticalBtn.CheckedChanged
        ' Reset page size selection
        PageSize.Checked = False

        ' Set the template type
        PageSizeTemplateComboBox.Text = "A5 Vertical"

        ' Trigger save button to save settings
        savebttn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' An error from rendering or writing is shown and gives False, so the caller shares no file
    ''' that was not written.
    ''' </summary>
    Private Function ExportReportToPDF(reportViewer As ReportViewer, outputPath As String) As Boolean
        Try
            ' Prepare to render the report
            Dim warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
            Dim streamIds() As String = Nothing
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = "pdf"
            ' Render fills mimeType, encoding, extension, streamIds and warnings as outputs, so
            ' their starting values are replaced; Nothing for device info keeps the PDF renderer's
            ' defaults.
            Dim bytes() As Byte = reportViewer.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, streamIds, warnings)

            ' Write the PDF to file
            File.WriteAllBytes(outputPath, bytes)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "PDF")
        End Try
    End Function

    Private Sub OpenWhatsAppWithFile(savePath As String)
        Try
            ' Copy the file path to the clipboard to use in WhatsApp
            Clipboard.SetText(savePath)

            ' Use WebBrowser control to open WhatsApp
            Dim wb As New WebBrowser
            ' Specify the phone number and message
            Dim phoneNumber As String = LedMobNoTextBox1.Text
            Dim message As String = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience."
            ' Spaces become "+" to fit the query string; the phone number goes through exactly as
            ' typed.
            wb.Navigate($"whatsapp://send?phone={phoneNumber}&text={message.Replace(" ", "+")}" & "")
        Catch ex As Exception
            ' Ignore any errors that occur
        End Try
    End Sub

    Private Sub send_Click(sender As Object, e As EventArgs) Handles send.Click
        ' Get the path to the Documents folder within the application's startup path
        Dim appPath As String = Application.StartupPath
        Dim documentsFolder As String = "Documents"
        Dim documentsPath As String = Path.Combine(appPath, documentsFolder)

        ' Ensure the Documents directory exists
        If Not Directory.Exists(documentsPath) Then
            Directory.CreateDirectory(documentsPath)
        End If

        ' Use the voucher name to create a subfolder for saving bills
        ' Characters a file name can't hold become "_", so the name stays one folder inside Documents.
        Dim folderName As String = String.Join("_", VcNameTxt.Text.Split(Path.GetInvalidFileNameChars()))
        ' An empty voucher name makes this path equal to documentsPath, so the PDF lands directly
        ' in Documents.
        Dim subFolderPath As String = Path.Combine(documentsPath, folderName)
        If Not Directory.Exists(subFolderPath) Then
            Directory.CreateDirectory(subFolderPath)
        End If
        ' Define the file name for the PDF
        If Environment.Is64BitOperatingSystem Then
            ' Needs a selected grid row. Columns are read by position, so reordering the grid
            ' columns changes the file name. This branch runs only on a 64-bit OS; otherwise
            ' nothing is saved.
            Dim LedName As String = TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value.ToString()
            Dim InvoiceDate As String = CDate(TransactionSingleTBLDataGridView.CurrentRow.Cells(7).Value).ToString("dd-MM-yyyy")
            Dim VchNo As String = TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value.ToString()
            Dim InvoiceNumber As String = TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value.ToString()

            ' For voucher 12 and invoice 345 the name ends in "12-345.pdf"; the date part is
            ' always dd-MM-yyyy.
            ' Characters a file name can't hold, such as a slash in the ledger name, become "_".
            Dim fileName As String = String.Join("_", $"{LedName} {InvoiceDate} {VchNo}-{InvoiceNumber}.pdf".Split(Path.GetInvalidFileNameChars())) ' Customize the file name as needed
            ' The same ledger, date and numbers give the same path, so exporting again overwrites
            ' the earlier PDF.
            Dim savePath As String = Path.Combine(subFolderPath, fileName)

            ' Export ReportViewer to PDF file
            ' Share the PDF file with WhatsApp
            If ExportReportToPDF(ReportViewer3, savePath) Then OpenWhatsAppWithFile(savePath)
        Else
            MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported")
        End If
    End Sub
End Class
