' Gathers one project's figures and prints them through a local RDLC report chosen by the user. On
' load the form fills the typed dataset for the project number in ProjectNoTxt and the branch in
' MdiMainFrm.branchlbl, and saves a title row for the report. It then splits vouchers and
' transactions into filtered binding sources, lists the template files, and restores the last used
' template name from a one-line text file beside the executable. Button3 saves the chosen name
' back to that file and loads the matching .rdlc into ReportViewer1. Timer1 runs Button3 once, and
' the redesign menu item opens a template for editing.
Imports Microsoft.Reporting.WinForms
Imports System.IO

Partial Public Class ProjectPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid columns declared WithEvents, so handlers can attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn353 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn354 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn355 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn356 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn357 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn358 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn359 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn360 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn361 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn362 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn363 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn364 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn365 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn366 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn367 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn368 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn369 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn370 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn371 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn372 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn373 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn374 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn375 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn376 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn377 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn378 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn379 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn380 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn381 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn382 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn383 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn384 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn385 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn386 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn387 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn388 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Third transactions view over TransactionsTBL; the Load handler restricts it to Purchase
    ''' vouchers.
    ''' </summary>
    Friend WithEvents TransactionsTBLBindingSource2 As BindingSource

#Region "save item"
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click

        ' The order matters: Validate commits the focused control's edit, EndEdit pushes the
        ' current company row into the DataTable, and only then does UpdateAll see the change and
        ' write every modified table.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
#End Region
#Region "Form Loading"

    Private Sub ProjectPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter is pointed at the connection string held in Form1's text box before it
        ' fills, so every query reaches the same database.
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' CInt throws if ProjectNoTxt is not numeric, and there is no handler yet at this point,
        ' so the caller must set an integer project number before showing the form.
        Me.ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, CInt(ProjectNoTxt.Text), MdiMainFrm.branchlbl.Text)

        Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerVoucherTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.LedgerVoucherTBL, ProjectNoTxt.Text, MdiMainFrm.branchlbl.Text)

        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionsTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.TransactionsTBL, ProjectNoTxt.Text, MdiMainFrm.branchlbl.Text)

        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, MdiMainFrm.branchlbl.Text)


        gendate.Value = Date.Now
        gentime.Value = Date.Now

        RptTittleTextBox.Text = "Project Summary"

        ' Uses the formatted text of the two pickers, so the stamp follows their display formats
        ' rather than Date.Now's default string.
        ReportGeneratedAtTextBox.Text = "Report Generated At : " & gendate.Text & " " & gentime.Text

        ' Writes the title text boxes into the current ReportTittle row, commits it and saves it,
        ' then refills the table so the report reads the stored row.
        Me.Validate()
        WriteBoundBoxes(Me, ReportTittleBindingSource)
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)

        ' The receipt and payment views share LedgerVoucherTBL, and the three transaction views
        ' share TransactionsTBL. Each filter only hides rows, so one fill serves several report
        ' datasets. For example, a Sales row appears only through TransactionsTBLBindingSource1.
        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherType = 'Receipt'"
        LedgerVoucherTBLBindingSource1.Filter = "LedSinVoucherType = 'Payment'"

        TransactionsTBLBindingSource.Filter = "MVoucherType = 'Job Card'"
        TransactionsTBLBindingSource1.Filter = "MVoucherType = 'Sales'"
        TransactionsTBLBindingSource2.Filter = "MVoucherType = 'Purchase'"


        'loading templates
        ComboBox2.Items.Clear()

        ' The list is built from the working directory, while Button3 and the redesign item build
        ' paths from the application directory. Directory.GetFiles throws if the folder does not
        ' exist, because no error handler is active yet.
        Dim dir As String = Environment.CurrentDirectory & "\Templates\Projects"

        Dim paths As String() = Directory.GetFiles(dir)

        For Each path As String In paths

            ' Only the bare names are kept, so "Summary.rdlc" is listed as "Summary". Button3 adds
            ' the folder and extension back.
            ComboBox2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(path))

        Next



        ' From here on, any failure, such as a missing state file, jumps to the end of Load, and
        ' the combo text stays blank.
        On Error GoTo notemp


        Dim fileReader As String
        Dim appdir As String
        appdir = My.Application.Info.DirectoryPath
        ' Despite its extension, this file is read as plain text whose first line is the last
        ' template shown.
        fileReader = appdir & "\" & "ProjectTemplate.dll"
        Dim ff As String
        ff = fileReader


        Dim objReader As System.IO.StreamReader

        objReader = My.Computer.FileSystem.OpenTextFileReader(ff)
        Dim pdir As String
        Dim sLine As String

        pdir = objReader.ReadLine()
        sLine = pdir

        ' ReadLine returns Nothing on an empty file, which VB compares equal to "", so an empty
        ' file leaves the selection unchanged.
        If sLine <> "" Then


            ComboBox2.Text = sLine

        End If


        objReader.Close()

notemp:
    End Sub
#End Region
#Region "Fill By"
    ''' <summary>
    ''' Has no Handles clause. It refills transactions by project, voucher type and branch, and
    ''' shows any error as a message instead of throwing.
    ''' </summary>
    Private Sub FillByPVBToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.TransactionsTBLTableAdapter.FillByPVB(Me.DordaFenDBDataSet.TransactionsTBL, MProjectRefToolStripTextBox.Text, MVoucherTypeToolStripTextBox.Text, MBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByPVBToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByPVBToolStripButton1.Click
        Try
            ' Refills the ledger table from the tool strip values. The Receipt and Payment filters
            ' set in Load still apply to the new rows.
            Me.LedgerVoucherTBLTableAdapter.FillByPVB(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSingProjectRefToolStripTextBox.Text, LedSinVoucherTypeToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByVBToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByVBToolStripButton.Click
        Try
            ' CInt on non-numeric text throws, and the Catch shows that as a message box.
            Me.ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, CInt(ProjVcNoToolStripTextBox.Text), ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub FillByBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByBranchToolStripButton.Click
        Try
            Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, ComBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByPBToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByPBToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.TransactionsTBL, MProjectRefToolStripTextBox1.Text, MBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub FillByPBToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByPBToolStripButton1.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSingProjectRefToolStripTextBox1.Text, LedSinBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


#End Region
#Region "Template Show Button"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The Combo's text is checked rather than its selected index, so a typed name is accepted
        ' as long as it is not empty.
        If ComboBox2.Text = "" Then
            MsgBox("Please select a template and click show")
        Else

            ' Failures while saving the state file jump to skip, so the report is still shown even
            ' if the file cannot be written.
            On Error GoTo skip
            'saving a dll for last state


            Dim fileReader As String
            Dim appdir As String
            appdir = My.Application.Info.DirectoryPath
            fileReader = appdir & "\" & "ProjectTemplate.dll"
            Dim ff As String
            ff = fileReader
            ' The file is deleted before it is opened in append mode, so it ends up holding only
            ' the current name. Choosing "Summary" writes the single line "Summary".
            If System.IO.File.Exists(ff) Then
                System.IO.File.Delete(ff)
            End If

            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)

            sw.WriteLine(ComboBox2.Text)
            sw.Close()

skip:
            ' Builds the path from the application directory. "Summary" loads
            ' Templates\Projects\Summary.rdlc from there, and a name with no file fails here,
            ' outside the skip handler.
            Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Projects\" & ComboBox2.Text & ".rdlc"

            Me.ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        End If


    End Sub


#End Region
#Region "ReDesign Template"
    ''' <summary>
    ''' Renames the template to .rdl by copy-then-delete, opens it with the program associated with
    ''' that extension, and waits on a message box. After that it copies the file back to .rdlc and
    ''' removes the .rdl.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim appdir As String = My.Application.Info.DirectoryPath
            Dim dSource As String = appdir & "\Templates\Projects\" & ComboBox2.Text & ".rdlc"
            Dim rDestination As String = appdir & "\Templates\Projects\" & ComboBox2.Text & ".rdl"
            ' AllDialogs shows the shell's progress and overwrite prompts, and DoNothing makes a
            ' user cancel end the copy quietly instead of raising an error.
            FileIO.FileSystem.CopyFile(dSource, rDestination, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim xxx As String
            xxx = dSource
            System.IO.File.Delete(xxx)
            Dim Process As String
            Process = rDestination
            System.Diagnostics.Process.Start(Process)
            ' This blocking message is the only pause between launching the editor and copying the
            ' file back, so the user must save their edits before dismissing it.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If ComboBox2.Text = "" Then
                MsgBox("Please Select A Template")
            Else

                ' Errors while restoring the .rdlc jump to xx and are not reported.
                On Error GoTo xx


                Dim appdir2 As String = My.Application.Info.DirectoryPath
                Dim dSource2 As String = appdir2 & "\Templates\Projects\" & ComboBox2.Text & ".rdl"
                Dim rDestination2 As String = appdir2 & "\Templates\Projects\" & ComboBox2.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(dSource2, rDestination2, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                Dim xxx2 As String
                xxx2 = dSource2
                System.IO.File.Delete(xxx2)
xx:

            End If

        End If
    End Sub
#End Region
#Region "Timer"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes each enabling produce exactly one automatic show of the
        ' restored template.
        Timer1.Enabled = False
        Button3_Click(sender, e)
    End Sub
#End Region
#Region "Buttons"
    Private Sub Redesignbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DownloadFrmStoreBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ImportFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub copybtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DeleteTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RefreshTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Picking a template does nothing by itself; the report changes only when Button3 is clicked.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
#End Region
#Region "Link Label"
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' MousePosition is in screen coordinates, which is what this Show overload expects, so the
        ' menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub
#End Region
#Region "Context Menu"
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' Sets the import form's MDI parent and heading so it works on project templates, then
        ' closes this form.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Projects"
        Me.Close()


    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Projects"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text

        ' ShowDialog blocks, so this form closes only after the copy dialog is dismissed.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub
#End Region

End Class
