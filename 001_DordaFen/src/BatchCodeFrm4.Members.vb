Partial Class BatchCodeFrm4

    ''' <summary>
    ''' Show Preview: lays the chosen template out on the custom label size (typed in inches, used
    ''' in hundredths of an inch, no margins) in the print layout.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ps As New System.Drawing.Printing.PageSettings
        ps.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        ps.PaperSize = New System.Drawing.Printing.PaperSize("Custom", CInt(Val(PrintWidthTextBox.Text) * 100), CInt(Val(PrintHeightTextBox.Text) * 100))
        Me.ReportViewer3.SetPageSettings(ps)
        Me.ReportViewer3.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\BatchCodes\" & ComboBox2.Text & ".rdlc"
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

End Class
