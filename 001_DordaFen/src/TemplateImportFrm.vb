''' <summary>
''' Imports report templates (.rdlc or .rdl files) into the template folder of one report. The
''' caller shows this form inside MdiMainFrm and then puts the template kind into linkhead, e.g.
''' "AccountsSummary" or "invoice"; the files are copied as Name.rdlc into the folder that report
''' lists its templates from, so they appear there the next time the report opens.
''' </summary>
Public Class TemplateImportFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The folder under Templates that the calling report reads, for the kind named in linkhead.
    ''' </summary>
    Private Function TemplateFolder() As String
        Select Case linkhead.Text
            Case "AccountsSummary" : Return "Reports\AccountsSummary"
            Case "CBarcode" : Return "ConversionBarcodes"
            Case "Barcode" : Return "Barcodes"
            Case "BatchCode" : Return "BatchCodes"
            Case "statementBill" : Return "Reports\BillWiseStatement"
            Case "Transactions Bill Wise Report Templates" : Return "Reports\MainBill"
            Case "DailySummary" : Return "Reports\DailySummary"
            Case "POSSummary" : Return "Reports\POSSummary"
            Case "AccReport" : Return "Reports\AccountsReport"
            Case "invoice" : Return "Invoices"
            Case "TransactionReportItem" : Return "Reports\MainItem"
            Case "journal" : Return "Vouchers"
            Case "Sales Profit Bill Wise Templates" : Return "Reports\SaleProfitBill"
            Case "Sales Profit Item Wise Templates" : Return "Reports\SalesProfitItem"
            Case "Projects" : Return "Projects"
            Case "statementstd" : Return "Reports\StatementOfAccountsStd"
            Case "statementall" : Return "Reports\StatementOfAccountsAll"
            Case "StockReport" : Return "Reports\StockReport"
            Case "GCCvat", "GCCvatPV", "GCCvatProfitMargin", "GCCvatSummary", "Z-Report" : Return "Reports\" + linkhead.Text
        End Select
        Return ""
    End Function

    Private Sub BrowseBtn_Click(sender As Object, e As EventArgs) Handles BrowseBtn.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileTxt.Text = String.Join(";", OpenFileDialog1.FileNames)
        End If
    End Sub

    ''' <summary>
    ''' Copies each chosen file as Name.rdlc into the report's template folder, replacing a
    ''' template of the same name.
    ''' </summary>
    Private Sub ImportBtn_Click(sender As Object, e As EventArgs) Handles ImportBtn.Click
        Dim Folder As String = TemplateFolder()
        If FileTxt.Text = "" Or Folder = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template File"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Dim TemplatePath As String = My.Application.Info.DirectoryPath + "\Templates\" + Folder + "\"
        My.Computer.FileSystem.CreateDirectory(TemplatePath)
        For Each ImportFile As String In FileTxt.Text.Split(";"c)
            My.Computer.FileSystem.CopyFile(ImportFile, TemplatePath + IO.Path.GetFileNameWithoutExtension(ImportFile) + ".rdlc", True)
        Next

        MsgForm.MsgLabel.Text = "Successfully Imported."
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()
    End Sub
End Class
