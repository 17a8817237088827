' Works out the Z-report cash and bank totals from two grids and writes them into labels. It also
' manages the report's .rdlc templates, which sit under Templates\Reports\Z-Report in the
' application folder. The totals handler reads sales rows from TransactionSingleTBLDataGridView
' and return rows from DataGridView1, then derives net and variation figures with Val. It then
' formats every label with the format string from the main form and hands over to
' SummaryBTN_Click. The template handlers act on the file named by the templates box, turning an
' .rdlc into an .rdl so it opens in the program associated with that extension, and then back
' again; the fill handler loads ZPOSReport filtered by three toolbar boxes.
Imports System.IO

Partial Public Class ZReportFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ' Po starts as the text "0", and each += applies VB's late-bound + to it and the cell
        ' value, keeping the result as text for the label. Column 4 of every sales row is summed
        ' into the cash sales label.
        Dim Po As String = 0
        Dim rowscashsale As Integer = TransactionSingleTBLDataGridView.RowCount() - 1
        For c As Integer = 0 To rowscashsale
            Dim row As DataGridViewRow = TransactionSingleTBLDataGridView.Rows(c)
            Po += row.Cells(4).Value
        Next
        ZCashSalesLabel1.Text = Po


        ' Same summation over the return grid, on the same column 4, so the two totals can be
        ' subtracted below.
        Dim PoReturn As String = 0
        Dim rowscashSaleReturn As Integer = DataGridView1.RowCount() - 1
        For c As Integer = 0 To rowscashSaleReturn
            Dim row As DataGridViewRow = DataGridView1.Rows(c)
            PoReturn += row.Cells(4).Value
        Next
        ZCashReturnLabel1.Text = PoReturn

        ' Val reads an empty or non-numeric label as 0. Example: sales 500, returns 50 and opening
        ' cash 100 give net cash sales 450 and net cash 550.
        ZNetCashSalesLabel1.Text = Val(ZCashSalesLabel1.Text) - Val(ZCashReturnLabel1.Text)
        ZNetCashLabel1.Text = Val(ZOpeningCashLabel2.Text) + Val(ZNetCashSalesLabel1.Text)

        '--------------------------------All-Bank------------------------------------------------------
        Dim PoB As String = 0
        ' Bank totals repeat the cash steps on column 5 of both grids.
        Dim rowsbanksale As Integer = TransactionSingleTBLDataGridView.RowCount() - 1
        For c As Integer = 0 To rowsbanksale
            Dim row As DataGridViewRow = TransactionSingleTBLDataGridView.Rows(c)
            PoB += row.Cells(5).Value
        Next
        ZBankSalesLabel1.Text = PoB


        Dim PoBReturn As String = 0
        Dim rowsbankreturn As Integer = DataGridView1.RowCount() - 1
        For c As Integer = 0 To rowsbankreturn
            Dim row As DataGridViewRow = DataGridView1.Rows(c)
            PoBReturn += row.Cells(5).Value
        Next
        ZBankReturnLabel1.Text = PoBReturn
        ZNetBankSalesLabel1.Text = Val(ZBankSalesLabel1.Text) - Val(ZBankReturnLabel1.Text)
        ZNetBankLabel1.Text = Val(ZOpeningBankLabel2.Text) + Val(ZNetBankSalesLabel1.Text)

        ' Counted collection is closing cash plus closing bank, and the variation is counted minus
        ' the system figure, so 980 counted against 1000 in the system shows -20.
        ZCollectionCountedLabel1.Text = Val(ZClosingCashLabel2.Text) + Val(ZClosingBankLabel2.Text)
        ZVariationsLabel1.Text = Val(ZCollectionCountedLabel1.Text) - Val(ZCollectionSysLabel1.Text)


        ' Builds a composite format such as "{0:N2}" from the main form's decimal setting. Each
        ' label below is parsed with CDbl, formatted with it and stripped of commas.
        Dim str As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Each label has its own handler, so if CDbl fails (for example on empty text), control
        ' jumps to the next label and this one keeps its old text.
        On Error GoTo L0
        ZOpeningCashLabel2.Text = String.Format(str, CDbl(ZOpeningCashLabel2.Text))
        ' Commas are removed because Val stops at the first comma, so "1,250.00" would later read
        ' as 1 instead of 1250.
        ZOpeningCashLabel2.Text = ZOpeningCashLabel2.Text.Replace(",", String.Empty)
' On Error GoTo -1 clears the trapped error; without it, the next On Error GoTo would not catch a
' second failure while the first is still active.
L0:     On Error GoTo -1
        On Error GoTo L1
        ZCashSalesLabel1.Text = String.Format(str, CDbl(ZCashSalesLabel1.Text))
        ZCashSalesLabel1.Text = ZCashSalesLabel1.Text.Replace(",", String.Empty)
L1:     On Error GoTo -1
        On Error GoTo L2
        ZCashReturnLabel1.Text = String.Format(str, CDbl(ZCashReturnLabel1.Text))
        ZCashReturnLabel1.Text = ZCashReturnLabel1.Text.Replace(",", String.Empty)
L2:     On Error GoTo -1
        On Error GoTo L3
        ZNetCashSalesLabel1.Text = String.Format(str, CDbl(ZNetCashSalesLabel1.Text))
        ZNetCashSalesLabel1.Text = ZNetCashSalesLabel1.Text.Replace(",", String.Empty)
L3:     On Error GoTo -1
        On Error GoTo L4
        ZNetCashLabel1.Text = String.Format(str, CDbl(ZNetCashLabel1.Text))
        ZNetCashLabel1.Text = ZNetCashLabel1.Text.Replace(",", String.Empty)
L4:     On Error GoTo -1
        On Error GoTo L5
        ZOpeningBankLabel2.Text = String.Format(str, CDbl(ZOpeningBankLabel2.Text))
        ZOpeningBankLabel2.Text = ZOpeningBankLabel2.Text.Replace(",", String.Empty)
L5:     On Error GoTo -1
        On Error GoTo L6
        ZBankSalesLabel1.Text = String.Format(str, CDbl(ZBankSalesLabel1.Text))
        ZBankSalesLabel1.Text = ZBankSalesLabel1.Text.Replace(",", String.Empty)
L6:     On Error GoTo -1
        On Error GoTo L7
        ZBankReturnLabel1.Text = String.Format(str, CDbl(ZBankReturnLabel1.Text))
        ZBankReturnLabel1.Text = ZBankReturnLabel1.Text.Replace(",", String.Empty)
L7:     On Error GoTo -1
        On Error GoTo L8
        ZNetBankSalesLabel1.Text = String.Format(str, CDbl(ZNetBankSalesLabel1.Text))
        ZNetBankSalesLabel1.Text = ZNetBankSalesLabel1.Text.Replace(",", String.Empty)
L8:     On Error GoTo -1
        On Error GoTo L9
        ZNetBankLabel1.Text = String.Format(str, CDbl(ZNetBankLabel1.Text))
        ZNetBankLabel1.Text = ZNetBankLabel1.Text.Replace(",", String.Empty)
L9:     On Error GoTo -1
        On Error GoTo L10
        ZCollectionSysLabel1.Text = String.Format(str, CDbl(ZCollectionSysLabel1.Text))
        ZCollectionSysLabel1.Text = ZCollectionSysLabel1.Text.Replace(",", String.Empty)
L10:    On Error GoTo -1
        On Error GoTo L11
        ZClosingCashLabel2.Text = String.Format(str, CDbl(ZClosingCashLabel2.Text))
        ZClosingCashLabel2.Text = ZClosingCashLabel2.Text.Replace(",", String.Empty)
L11:    On Error GoTo -1
        On Error GoTo L12
        ZClosingBankLabel2.Text = String.Format(str, CDbl(ZClosingBankLabel2.Text))
        ZClosingBankLabel2.Text = ZClosingBankLabel2.Text.Replace(",", String.Empty)
L12:    On Error GoTo -1
        On Error GoTo L13
        ZCollectionCountedLabel1.Text = String.Format(str, CDbl(ZCollectionCountedLabel1.Text))
        ZCollectionCountedLabel1.Text = ZCollectionCountedLabel1.Text.Replace(",", String.Empty)
L13:    On Error GoTo -1
        On Error GoTo L14
        ZVariationsLabel1.Text = String.Format(str, CDbl(ZVariationsLabel1.Text))
        ZVariationsLabel1.Text = ZVariationsLabel1.Text.Replace(",", String.Empty)
L14:

        ' Runs after every label is formatted, so the summary sees the final texts.
        SummaryBTN_Click(sender, e)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' MousePosition is in screen coordinates, as Show(x, y) expects, so the menu opens at the
        ' cursor.
        Dim pos = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(pos.X, pos.Y)
    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If templates.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            ' Copies the .rdlc to an .rdl with the shell's copy dialogs, then deletes the .rdlc,
            ' so only the .rdl exists while editing.
            Dim apppath = My.Application.Info.DirectoryPath
            Dim pathname1 = apppath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
            Dim pathname4 = apppath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"
            FileIO.FileSystem.CopyFile(pathname1, pathname4, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            File.Delete(pathname1)

            Dim order As String = pathname4
            ' Opens the .rdl through its file association; the editor runs on its own and this
            ' method does not wait for it.
            System.Diagnostics.Process.Start(order)
            ' The message box blocks until dismissed, and the copy back below takes whatever the
            ' .rdl holds at that moment.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If templates.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                ' If the copy back or the delete fails, the .rdl is left in place;
                ' RefreshTemplateToolStripMenuItem_Click copies such a leftover .rdl back to
                ' .rdlc.
                On Error GoTo L0
                Dim apppath2 = My.Application.Info.DirectoryPath
                Dim pathname2 = apppath2 & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"
                Dim pathname3 = apppath2 & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(pathname2, pathname3, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                File.Delete(pathname2)
L0:
            End If
        End If
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' Passes the report type and the current template name into TemplateCopyFrm before showing
        ' it modally, and this form closes only after that dialog returns.
        TemplateCopyFrm.TittleHead.Text = "Z-Report"
        TemplateCopyFrm.PrecentName.Text = templates.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If templates.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo L0
            Dim apppath = My.Application.Info.DirectoryPath
            Dim pathname3 = apppath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
            Dim order As String = pathname3
            ' File.Delete raises no error for a missing file, so the message and the close follow
            ' in that case as well; other failures skip both through L0.
            File.Delete(order)
            MsgBox("Successfully Deleted.")
            Me.Close()
L0:
        End If
    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If templates.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo L0
            Dim apppath = My.Application.Info.DirectoryPath
            Dim pathname1 = apppath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"
            Dim pathname4 = apppath & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
            ' Copies an .rdl left by the redesign step back over the .rdlc and then deletes it. If
            ' the .rdl is absent, the copy fails and nothing is deleted.
            FileIO.FileSystem.CopyFile(pathname1, pathname4, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            Dim order As String = pathname1
            File.Delete(order)
L0:
        End If
    End Sub

    Private Sub DownloadTemplatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadTemplatesToolStripMenuItem.Click
    End Sub

    Private Sub ImportTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplateToolStripMenuItem.Click
        ' Opens TemplateImportFrm as a child of the main MDI window, labels it for Z-Report and
        ' closes this form.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Z-Report"
        Me.Close()
    End Sub

    Private Sub FillByBranchUserDateEqToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchUserDateEqToolStripButton.Click
        Try
            ' Branch, user and date go to the query as the raw text of the toolbar boxes, and any
            ' exception from the query is shown only as its message.
            Me.ZPOSReportTableAdapter.FillByBranchUserDateEq(Me.DordaFenDBDataSet.ZPOSReport, ZBranchToolStripTextBox1.Text, ZUserToolStripTextBox1.Text, ZdateToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
