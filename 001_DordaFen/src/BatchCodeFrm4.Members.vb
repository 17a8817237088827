Partial Class BatchCodeFrm4

    ''' <summary>
    ''' Fills the label's tables for the item and batch the caller set, lists the batch-code
    ''' templates and printers, and restores the template saved by ViewReport.
    ''' </summary>
    Private Sub BatchCodeFrm4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BatchHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BatchHeadTableAdapter.Fill(Me.DordaFenDBDataSet.BatchHead)
        Me.BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & Replace(ItemCodeTxt.Text, "'", "''") & "'"
        Me.BatchHeadBindingSource.Filter = "BatchCode = '" & Replace(BatchTxt.Text, "'", "''") & "'"
        Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & Replace(MdiMainFrm.branchlbl.Text, "'", "''") & "'"

        ComboBox2.Items.Clear()
        For Each strFile As String In System.IO.Directory.GetFiles(My.Application.Info.DirectoryPath & "\Templates\BatchCodes")
            ComboBox2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(strFile))
        Next
        PrinerCombo.Items.Clear()
        For Each printerName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            PrinerCombo.Items.Add(printerName)
        Next
        Dim saved As String = My.Application.Info.DirectoryPath & "\BatchCodes.dll"
        If System.IO.File.Exists(saved) Then ComboBox2.Text = System.IO.File.ReadAllText(saved).Trim()
    End Sub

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
