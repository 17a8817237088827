' Loads one journal voucher for the current branch, lists the report templates in the
' Templates\Vouchers folder, and after a short tick countdown calls Button3_Click. Every table
' adapter gets its connection string from MdiMainFrm.DTConText before it fills, and every filter
' uses MdiMainFrm.branchlbl, so MdiMainFrm must already be populated. VcNameTxt and VcNoTxt must
' be set before Load, because all voucher queries key on them. The template menu items work on
' files named after ComboBox2.Text: a .rdlc is renamed to .rdl for editing and back again. Closing
' hands the voucher name back to MenueFrm and restarts its timer.
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Reporting.WinForms
Partial Public Class JournalPrintFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PageSize As CheckBox
    Friend WithEvents PrintTools As CheckBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents savebttn As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents PrintHeightTextBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PageSizeTemplateComboBox As ComboBox
    Friend WithEvents PrintPageSizeComboBox As ComboBox
    Friend WithEvents PrintWidthTextBox As TextBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents PageSizeSettingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditContentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents previewtimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Validate commits any pending control edit, and EndEdit pushes the current company row into
    ''' the dataset, so UpdateAll sees the change and writes every modified table in
    ''' DordaFenDBDataSet.
    ''' </summary>
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    ''' <summary>
    ''' Settings, ledger lines, company and BVSettle rows are filled in turn, each after its
    ''' adapter's connection string is set. CInt(VcNoTxt.Text) in the ledger fill throws on
    ''' non-integer text. The On Error handler is only armed later, so such an exception leaves
    ''' Load.
    ''' </summary>
    Private Sub JournalPrintFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Binding
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        'Fill voucherL Table
        Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranch(Me.DordaFenDBDataSet.VoucherSettingTBL, Me.VcNameTxt.Text, MdiMainFrm.branchlbl.Text)
        'Filter Voucher
        Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        ' End of Binding
        Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        'Fill LedgerL Table
        Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, Me.VcNameTxt.Text, MdiMainFrm.branchlbl.Text, New System.Nullable(Of Integer)(CInt(Me.VcNoTxt.Text)))
        'Filter Ledger
        Me.LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherName = '" & VcNameTxt.Text.Replace("'", "''") & "'and LedSinVoucherNo ='" & VcNoTxt.Text.Replace("'", "''") & "'and LedSinBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        'Company
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Company rows are selected by branch alone, not by voucher.
        Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, MdiMainFrm.branchlbl.Text)
        ' Doubling single quotes keeps the filter expression valid, so a branch such as O'Neil
        ' becomes 'O''Neil'.
        Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        'BVsettle
        Me.BVSettleTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' VcNoTxt.Text is passed as it stands here, unlike the integer conversion used for the
        ' ledger fill.
        Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, Me.VcNameTxt.Text, Me.VcNoTxt.Text, MdiMainFrm.branchlbl.Text)

        ' The list is rebuilt from every file in the folder with extensions stripped, so a
        ' leftover Name.rdl beside Name.rdlc adds "Name" twice.
        ComboBox2.Items.Clear()
        Dim Template As String = My.Application.Info.DirectoryPath & "\Templates\Vouchers"
        Dim xFiles As String() = Directory.GetFiles(Template)
        For Each sFile As String In xFiles
            Dim xItem As String = Path.GetFileNameWithoutExtension(sFile)
            ComboBox2.Items.Add(xItem)
        Next
        ' If the grid has no current row or no cell 52, control jumps to last, the combo keeps its
        ' text, and the countdown still starts.
        On Error GoTo last
        ' The value in column 52 of the current voucher-setting row becomes the preselected
        ' template.
        ComboBox2.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(52).Value
last:
        ' Starts the countdown handled by Timer1_Tick.
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Val reads a non-numeric label as 0, so from "0" the fifth tick makes the label 5. That tick
    ''' calls Button3_Click once, stops the timer and resets the counter. The delay is five Timer1
    ''' intervals.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label2.Text = Val(Label2.Text) + 1
        If Label2.Text = 5 Then
            Button3_Click(sender, e)
            Timer1.Enabled = False
            Label2.Text = "0"
        End If
    End Sub
    Private Sub Invoiceviewer_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load


    End Sub


    ''' <summary>
    ''' ClearAllPools drops pooled idle SqlClient connections, and MenueFrm.Timer1 is re-enabled
    ''' only after VCTypeTemp holds this voucher's name.
    ''' </summary>
    Private Sub JournalPrintFrm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        MenueFrm.VCTypeTemp.Text = VcNameTxt.Text
        System.Data.SqlClient.SqlConnection.ClearAllPools()
        MenueFrm.Timer1.Enabled = True
    End Sub
    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Refills the ledger by voucher number only, ignoring name and branch. Text that is not an
    ''' integer fails in CType before the fill runs, so the table is unchanged and the message is
    ''' shown.
    ''' </summary>
    Private Sub FillByLedSinVoucherNoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedSinVoucherNoToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, New System.Nullable(Of Integer)(CType(LedSinVoucherNoToolStripTextBox.Text, Integer)))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each tick flips Label4's visibility, so it blinks at the Timer2 interval.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Label4.Visible = False Then
            Label4.Visible = True
        Else
            Label4.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The import form is shown as an MDI child with linkhead set to "journal" before this form
    ''' closes.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "journal"
        Me.Close()
        System.Data.SqlClient.SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the copy dialog closes, and this form then closes whatever the
    ''' dialog's result.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Journals Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim strAppDir As String
        Dim strTemplateRDLCName As String

        ' An error such as a locked or read-only file jumps to last, skipping the success message
        ' and the close.
        On Error GoTo last
        ' delete  file
        strAppDir = My.Application.Info.DirectoryPath
        strTemplateRDLCName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdlc"
        Dim TempDeleteFileD As String = strTemplateRDLCName
        File.Delete(TempDeleteFileD)

        MsgBox("Successfully Deleted.")
        Me.Close()


last:
    End Sub

    ''' <summary>
    ''' No error handler is active until the second half, so a failure while copying, deleting or
    ''' starting the editor leaves the method as an exception.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim strAppDir As String
        Dim strTemplateRDLCName As String
        Dim strTemplateRDLName As String

        ' copy file RDLC to file RDL
        strAppDir = My.Application.Info.DirectoryPath
        strTemplateRDLCName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdlc"
        strTemplateRDLName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdl"
        ' AllDialogs shows the shell's progress and overwrite prompts, and with DoNothing a user
        ' cancel raises no exception.
        FileIO.FileSystem.CopyFile(strTemplateRDLCName, strTemplateRDLName, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        ' delete file RDLC
        Dim TempDeleteFileC As String = strTemplateRDLCName
        File.Delete(TempDeleteFileC)

        '  Open file RDL
        Dim WhereToFile As String = String.Concat(strTemplateRDLName)
        ' Process.Start opens the .rdl in the program associated with that extension and returns
        ' without waiting for the editor.
        Process.Start(WhereToFile)
        ' This modal message is what pauses the method, so the copy-back below reads the .rdl as
        ' saved when the user dismisses it.
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        On Error GoTo last
        ' copy file RDL to file RDLC
        strAppDir = My.Application.Info.DirectoryPath
        strTemplateRDLCName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdlc"
        strTemplateRDLName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdl"
        ' Copies the edited .rdl back over the .rdlc, with the same shell prompts as before.
        FileIO.FileSystem.CopyFile(strTemplateRDLName, strTemplateRDLCName, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        ' delete file RDL
        Dim TempDeleteFile As String = strTemplateRDLName
        File.Delete(TempDeleteFile)
last:
    End Sub

    ''' <summary>
    ''' Converts an .rdl left over from an edit back into a .rdlc. A failure here, for example when
    ''' no .rdl exists, jumps to last, skipping the combo reset and the call to Button3_Click.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim strAppDir As String
        Dim strTemplateRDLCName As String
        Dim strTemplateRDLName As String

        On Error GoTo last
        ' copy file RDL to file RDLC
        strAppDir = My.Application.Info.DirectoryPath
        strTemplateRDLName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdl"
        strTemplateRDLCName = strAppDir & "\Templates\Vouchers\" & ComboBox2.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(strTemplateRDLName, strTemplateRDLCName, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        ' delete file RDL
        Dim TempDeleteFile As String = strTemplateRDLName
        File.Delete(TempDeleteFile)
        ' The combo is set to placeholder text before Button3_Click runs.
        ComboBox2.Text = "Select A Template"
        Button3_Click(sender, e)

last:
    End Sub
End Class
