' Manages the invoice report templates, which are .rdlc files in the application's
' Templates\Invoices folder, each selected by the name in ComboBox2. The menu handlers import,
' copy, delete, redesign and refresh templates. Redesign and refresh change a file's extension
' between .rdlc and .rdl by copying it and then deleting the source. The toolbar buttons fill
' DordaFenDBDataSet tables through table adapters, using toolbar text boxes as query parameters.
' The close and print paths clear the SqlClient connection pools, and some of them re-enable a
' timer on MainTransaction2.
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class InvoiceFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProjBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ProjVcNoToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ProjBranchToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents VoucherSettingTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CusTandCLabel1 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click

    End Sub


    Private Sub InvoiceFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub Invoiceviewer_Load(sender As Object, e As EventArgs)

    End Sub


    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub InvoiceFrm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed

    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' linkhead is set to "invoice" only after the import form is shown. This form then closes
        ' and every SqlClient connection pool is cleared.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()

        TemplateImportFrm.linkhead.Text = "invoice"
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()
    End Sub


    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Transactions Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        ' ShowDialog blocks, so this form closes only after the copy dialog has been dismissed.
        ' The copy dialog receives the selected template name through PrecentName.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        ' An empty selection only shows a prompt; no file is touched.
        If ComboBox2.Text = "" Then
            Call MsgBox("Please Select A Template")
        Else
            ' Any error jumps to ErrHand, which skips the success message and the close, so the
            ' form stays open with no message.
            On Error GoTo ErrHand

            Dim apath As String
            apath = My.Application.Info.DirectoryPath
            Dim ImagePath As String
            ' The name is appended as typed. For example, "Standard" becomes <application
            ' folder>\Templates\Invoices\Standard.rdlc.
            ImagePath = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
            Dim File = ImagePath
            System.IO.File.Delete(File)
            Call MsgBox("Successfully Deleted.")
            Me.Close()
        End If
ErrHand:
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            Call MsgBox("Please Select A Template")
        Else
            Dim apath As String
            apath = My.Application.Info.DirectoryPath


            Dim ImagePath As String
            Dim ImagePath2 As String
            ImagePath = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
            ImagePath2 = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdl"

            ' AllDialogs shows the Windows copy and overwrite dialogs. With
            ' UICancelOption.DoNothing, cancelling raises no error, so the delete below still
            ' runs.
            FileIO.FileSystem.CopyFile(ImagePath, ImagePath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim File = ImagePath
            System.IO.File.Delete(File)
            Dim mystring As String


            mystring = ImagePath2
            ' Process.Start opens the .rdl with the program the system associates with that
            ' extension and returns without waiting. The message box that follows is what pauses
            ' this method.
            Process.Start(mystring)
            Call MsgBox("For Preview the chainges,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            ' The name is read again from ComboBox2 here, so the copy back uses whatever the combo
            ' box holds once the message box is dismissed.
            If ComboBox2.Text = "" Then
                Call MsgBox("Please Select A Template")
            Else
                ' From here on, an error jumps to ErrHand and skips the rest of the block.
                On Error GoTo ErrHand

                Dim apath2 As String
                apath2 = My.Application.Info.DirectoryPath
                Dim ImagePath3 As String
                Dim ImagePath4 As String
                ' These paths are built from apath, not apath2; both hold the same application
                ' directory.
                ImagePath3 = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdl"
                ImagePath4 = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"

                FileIO.FileSystem.CopyFile(ImagePath3, ImagePath4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                Dim File2 As String = ImagePath3
                System.IO.File.Delete(File2)
ErrHand:
            End If
        End If
    End Sub


    ''' <summary>
    ''' Turns a .rdl left by a redesign back into the .rdlc the form uses, then removes the .rdl. If
    ''' CopyFile raises an error, On Error skips the delete.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            Call MsgBox("Please Select A Template")
        Else
            On Error GoTo ErrHand

            Dim apath As String
            apath = My.Application.Info.DirectoryPath
            Dim ImagePath As String
            Dim ImagePath2 As String
            ImagePath = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdl"
            ImagePath2 = apath & "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"

            FileIO.FileSystem.CopyFile(ImagePath, ImagePath2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim File As String = ImagePath
            System.IO.File.Delete(File)

ErrHand:
        End If
    End Sub

    Private Sub FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Click
        Try
            ' CType turns the voucher number text into an Integer. A conversion failure or a query
            ' error is caught and shown as its message.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherNameToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text, CType(LedSinVoucherNoToolStripTextBox.Text, Integer))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjVcNoProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoProjBranchToolStripButton.Click
        Try
            ' The voucher number is converted to Integer? and the branch text is passed as is. Any
            ' exception from either step ends in the message box.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranch(Me.DordaFenDBDataSet.ProjectHead, CType(ProjVcNoToolStripTextBox.Text, Integer?), ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ReportViewer3_Load_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub FillByVBToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVBToolStripButton.Click
        Try
            ' FillByVB reads its parameters from the "1" text boxes, not the ones used by
            ' FillByProjVcNoProjBranch.
            Me.ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, CType(ProjVcNoToolStripTextBox1.Text, Integer?), ProjBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjVcNoProjBranchEquelToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoProjBranchEquelToolStripButton.Click
        Try
            ' FillByProjVcNoProjBranchEquel uses the third pair of text boxes,
            ' ProjVcNoToolStripTextBox2 and ProjBranchToolStripTextBox2.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead, CType(ProjVcNoToolStripTextBox2.Text, Integer?), ProjBranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The form closes and the pools are cleared before the check on MainTransaction2. Its
        ' VoucherChaingeTimer is re-enabled only while that form is visible.
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()
        If MainTransaction2.Visible Then
            MainTransaction2.VoucherChaingeTimer.Enabled = True
        End If
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click

        ' An error in the print dialog jumps to Errhand and skips re-enabling the timer. On
        ' success, execution falls through the label, so both paths close the form and clear the
        ' pools.
        On Error GoTo Errhand
        ReportViewer3.PrintDialog()
        MainTransaction2.VoucherChaingeTimer.Enabled = True
Errhand:
        Me.Close()
        SqlClient.SqlConnection.ClearAllPools()


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        ' Cells(69) addresses the column by position, so reordering the grid's columns changes
        ' which value is written. A null CurrentRow raises an error here.
        VoucherSettingTBLDataGridView.CurrentRow.Cells(69).Value = CusTandCLabel1.Text
        ReportViewer3.RefreshReport()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The context menu opens at the cursor only when the main form's role label text equals
        ' "Admin" exactly. Any other text gets the refusal message.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
        Else
            MsgBox("Admin Only")
        End If

    End Sub

End Class
