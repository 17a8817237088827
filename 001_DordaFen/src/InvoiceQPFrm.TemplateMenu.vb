' Menu and toolbar handlers for the invoice form. Template actions build a path under the
' application folder's Templates\Invoices directory from the name in ComboBox2 and delete, copy or
' edit that .rdlc file. Editing works by renaming the file to .rdl, opening it with its associated
' program, then renaming it back. The Fill buttons reload dataset tables through table adapters,
' using values typed into toolstrip text boxes. Several exit paths clear all SQL connection pools.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class InvoiceQPFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProjBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ProjVcNoToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ProjBranchToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Clears every pooled SQL connection when the form closes, so no pooled connection outlives
    ''' it.
    ''' </summary>
    Private Sub InvoiceFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' Opens the import form as a child of the main MDI window and tags it "invoice" before
        ' this form closes.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "invoice"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Transactions Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        ' ShowDialog blocks, so this form closes only after the copy dialog is dismissed.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        ' An empty selection stops here, before any path is built.
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo notemplate

        Dim folder As String
        folder = My.Application.Info.DirectoryPath
        ' For the template "Standard" this gives <app folder>\Templates\Invoices\Standard.rdlc.
        Dim templateFile As String = folder + "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
        Dim filepath As String = templateFile
        ' File.Delete does not raise an error when the file is already missing, so the success
        ' message still appears. Other errors jump to notemplate and end the handler silently.
        File.Delete(filepath)
        MsgBox("Successfully Deleted.")
        Me.Close()

        Exit Sub
notemplate:


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        Dim Folder As String
        Folder = My.Application.Info.DirectoryPath

        Dim templateFile As String = Folder + "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
        Dim templateFileRDL As String = Folder + "\Templates\Invoices\" & ComboBox2.Text & ".rdl"
        ' With DoNothing, cancelling the copy dialog raises no error. AllDialogs shows progress
        ' and overwrite prompts.
        FileIO.FileSystem.CopyFile(templateFile, templateFileRDL,
FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Dim filepath As String = templateFile


        ' Deleting the .rdlc leaves the .rdl copy as the only file, and it is the one opened for
        ' editing.
        File.Delete(filepath)
        Dim op As String = templateFileRDL
        ' Opens the .rdl with whatever program the system associates with that extension.
        Process.Start(op)
        ' The modal message box holds the handler here until the user clicks OK, so the copy back
        ' below runs only after that.
        MsgBox("For Preview the chainges,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")


        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        ' Error trapping starts here, so failures in the copy, delete or start above are not
        ' routed to notemplate.
        On Error GoTo notemplate

        Dim folder2 As String
        folder2 = My.Application.Info.DirectoryPath

        Dim templateFileRDLC As String = folder2 + "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
        Dim templateFileRDL2 As String = folder2 + "\Templates\Invoices\" & ComboBox2.Text & ".rdl"
        ' Copies the edited .rdl back over the .rdlc name, then removes the .rdl, so the template
        ' ends in its .rdlc form.
        FileIO.FileSystem.CopyFile(templateFileRDL2, templateFileRDLC,
FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Dim filepath2 As String = templateFileRDL2


        File.Delete(filepath2)

        Exit Sub
notemplate:

    End Sub

    ''' <summary>
    ''' Performs the same .rdl-to-.rdlc copy and delete as the second half of the redesign handler.
    ''' If no .rdl exists, the copy fails and control jumps silently to notemplate.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo notemplate

        Dim folder As String
        folder = My.Application.Info.DirectoryPath

        Dim templateFileRDL2 As String = folder + "\Templates\Invoices\" & ComboBox2.Text & ".rdl"
        Dim templateFileRDLC As String = folder + "\Templates\Invoices\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(templateFileRDL2, templateFileRDLC,
FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
        Dim filepath2 As String = templateFileRDL2


        File.Delete(filepath2)

        Exit Sub
notemplate:

    End Sub

    Private Sub FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Click
        Try
            ' CInt raises an error on empty or non-numeric voucher text. The Catch shows its
            ' message and leaves the table unchanged.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherNameToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text, CInt(LedSinVoucherNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjVcNoProjBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByProjVcNoProjBranchToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranch(Me.DordaFenDBDataSet.ProjectHead, CInt(ProjVcNoToolStripTextBox.Text), ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByVBToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByVBToolStripButton.Click
        Try
            ' Uses the "1"-suffixed text boxes, while the Equel button below uses the "2"-suffixed
            ' ones. Each button reads only its own pair.
            Me.ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, CInt(ProjVcNoToolStripTextBox1.Text), ProjBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjVcNoProjBranchEquelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByProjVcNoProjBranchEquelToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead, CInt(ProjVcNoToolStripTextBox2.Text), ProjBranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        ' After closing, pools are cleared. The voucher timer on MainTransaction2 is re-enabled
        ' only while that form is visible.
        System.Data.SqlClient.SqlConnection.ClearAllPools()
        If MainTransaction2.Visible = True Then
            MainTransaction2.VoucherChaingeTimer.Enabled = True
        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The context menu opens only when the role label reads exactly "Admin". The comparison is
        ' case-sensitive, and every other value gets the refusal message.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
            Return
        End If
        MsgBox("Admin Only")

    End Sub

End Class
