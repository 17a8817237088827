' Handles events for a form that lists ledger rows in LedgerMainTBLDataGridView and shows a
' bill-wise statement in ReportViewer1 from an .rdlc template picked in ComboBox2. Entering a
' ledger row loads its settlement rows from BVSettle into BVSettleDataGridView over the shared
' con5 connection. Template files live in the app folder under
' Templates\Reports\BillWiseStatement. The redesign and refresh menu items rename a template
' between .rdlc and .rdl by copying it and then deleting the source. Showing a report writes the
' template name to a text file, sets the report path and swaps the grids for the viewer. CloseBtn
' swaps them back before it closes the form.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft
Partial Public Class BillWisePrintForm
    Inherits System.Windows.Forms.Form

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x, y)
        ' expects, so the template menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)

    End Sub

    Private Sub BillWisePrintForm_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Runs on every activation, so the shape is resized to the form's current size each time
        ' the form regains focus.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedStatusToolStripButton.Click
        Try
            ' Refills the LedgerMainTBL table of the dataset using the three tool strip text boxes
            ' as filters. Any error is shown in a message box instead of being thrown.
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedLedgerNameLedBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedLedgerNameLedStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedStatusToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox2.Text, LedStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' Opens the import form as an MDI child, sets its linkhead text to "statementBill" after
        ' it is shown, and then closes this form.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "statementBill"
        Me.Close()
    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Dim appPath As String = My.Application.Info.DirectoryPath
        ' For a template named "Default" this gives <app
        ' folder>\Templates\Reports\BillWiseStatement\Default.rdlc, and the next line gives the
        ' matching .rdl path.
        Dim str1 As String = appPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"
        Dim str2 As String = appPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdl"


        ' AllDialogs shows the Windows copy dialogs. DoNothing makes a cancel in those dialogs
        ' return quietly instead of raising an exception. No error handler is active yet, so a
        ' missing .rdlc raises an exception out of this handler.
        FileIO.FileSystem.CopyFile(str1, str2, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim DeleteFiles As String = str1
        ' Deleting the source after the copy turns the copy into a rename from .rdlc to .rdl.
        System.IO.File.Delete(DeleteFiles)
        Dim MyFile As String = str2
        ' Opens the .rdl file with whatever program the system associates with that extension.
        Process.Start(MyFile)

        MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show."
        MsgForm.Show()
        MsgForm.TopMost = True


        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' From here, any failure in the copy or delete jumps to L0 and the method ends with no
        ' message.
        On Error GoTo L0
        Dim appPath1 As String = My.Application.Info.DirectoryPath
        Dim str11 As String = appPath1 & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdl"
        Dim str22 As String = appPath1 & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"

        ' Copies the .rdl back to .rdlc and deletes the .rdl, the reverse of the steps above.
        FileIO.FileSystem.CopyFile(str11, str22, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim DeleteFiles1 As String = str11
        System.IO.File.Delete(DeleteFiles1)


L0:

    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' Passes the selected template name to the copy form, which is shown topmost, and then
        ' closes this form.
        TemplateCopyFrm.TittleHead.Text = "Copy Bill Wise Statement Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text

        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' A failure in building the path or deleting the file jumps to L0, which skips both the
        ' success message and closing the form.
        On Error GoTo L0
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim str1 As String = appPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"

        Dim DeleteFiles As String = str1
        ' File.Delete raises no error for a file that does not exist. In that case the success
        ' message below still appears.
        System.IO.File.Delete(DeleteFiles)
        MsgForm.MsgLabel.Text = "Successfully Deleted."
        MsgForm.Show()
        MsgForm.TopMost = True

        Me.Close()
L0:
    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        On Error GoTo L0
        Dim appPath As String = My.Application.Info.DirectoryPath
        ' Turns an edited .rdl back into the .rdlc that ReportViewer1 loads, using the same
        ' copy-then-delete steps. Errors end the method silently through L0.
        Dim str1 As String = appPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdl"
        Dim str2 As String = appPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"


        FileIO.FileSystem.CopyFile(str1, str2, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Dim DeleteFiles As String = str1
        System.IO.File.Delete(DeleteFiles)

L0:
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        ' A first click while a report is shown only restores the grid layout and keeps the form
        ' open. A click while the grids are showing closes the form.
        If ReportViewer1.Visible = True Then
            Panel9.Visible = True
            Panel5.Visible = True
            Panel11.Visible = False
            Panel1.Visible = True
            logopnl.Visible = False
            ReportViewer1.Visible = False
            LedgerMainTBLDataGridView.Visible = True
            BVSettleDataGridView.Visible = True
            LedgerMainTBLDataGridView.Dock = DockStyle.Fill
            Exit Sub
        End If


        Me.Close()
        ' Clears every SqlConnection pool in the process, not just the pools this form used.
        SqlClient.SqlConnection.ClearAllPools()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellEnter
        ' Any failure, such as a null CurrentRow or a database error, jumps to L0 and leaves the
        ' settlement grid unchanged.
        On Error GoTo L0
        ' con5 is a shared field reused on every cell entry. It must be closed before its
        ' ConnectionString is set, because SqlConnection rejects that change while the connection
        ' is open.
        If (con5.State = ConnectionState.Open) Then
            con5.Close()
        End If
        con5.ConnectionString = (Form1.DTConText.Text & ";Persist Security Info=True")
        con5.Open()
        ' A new command is created on each call, so the parameters added below do not pile up from
        ' earlier rows.
        cmd5 = con5.CreateCommand
        cmd5.CommandType = System.Data.CommandType.Text
        cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCType = @SettledVCType and SettledVCNo = @SettledVCNo and Branch = @Branch"
        ' Cells 2, 5 and 3 are read as voucher type, voucher number and branch, so these indexes
        ' must match the grid's column order. A row with type Sales, number 105 and branch Main
        ' loads the BVSettle rows that settled that voucher.
        cmd5.Parameters.AddWithValue("@SettledVCType", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value))
        cmd5.Parameters.AddWithValue("@SettledVCNo", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
        cmd5.Parameters.AddWithValue("@Branch", Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value))
        cmd5.ExecuteNonQuery()
        Dim dt37 As DataTable = New DataTable()
        ' The adapter reuses cmd5 with its parameters on the already-open con5. Fill loads the
        ' rows, and the connection is closed afterwards.
        Dim da37 As SqlDataAdapter = New SqlDataAdapter(cmd5)
        da37.Fill(dt37)
        BVSettleDataGridView.DataSource = dt37
        con5.Close()
L0:
    End Sub

    Private Sub BVSettleDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BVSettleDataGridView.CellContentClick

    End Sub

    Private Sub Panel8_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs) Handles pvtemplagridbtn.Click
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Stops the red/black blinking of Button2 that PrintBtn starts when no template is chosen.
        BlinkTimer.Enabled = False
        Dim appPath As String = My.Application.Info.DirectoryPath
        ' The .dll name is used for a plain text file. Deleting it before opening the writer in
        ' append mode leaves only the current template name in it.
        Dim cTxtFile As String = appPath & "\BillWiseStatement.dll"

        Dim fleExists As Boolean
        Dim MyFile As StreamWriter
        fleExists = File.Exists(cTxtFile)
        If fleExists = True Then
            File.Delete(cTxtFile)
        End If

        MyFile = My.Computer.FileSystem.OpenTextFileWriter(cTxtFile, True)

        MyFile.WriteLine(ComboBox2.Text)
        MyFile.Close()
        ' The viewer loads the .rdlc directly from disk. A template still renamed to .rdl by the
        ' redesign item is not found by this path.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"
        ReportViewer1.RefreshReport()
        Panel5.Visible = False
        Panel11.Visible = True
        logopnl.Visible = False
        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        BVSettleDataGridView.Visible = False
        ReportViewer1.Dock = DockStyle.Fill

    End Sub

    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True

        End If
    End Sub

    Private Sub Panel1_Paint_1(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' For user admin the filter reads "PerUserName = 'admin'and PVoucher ='Statement Of
        ' Accounts'". Cell 2 of the filtered current row holding "Block" closes the form.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'" & "and PVoucher ='Statement Of Accounts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlClient.SqlConnection.ClearAllPools()
        End If
        ' Disables itself after one tick, so the permission check runs once each time the timer is
        ' enabled.
        Timer2.Enabled = False
    End Sub

    Private Sub LedgerMainTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick
        ' Only one voucher window may be open at a time, and vouchers can be opened only for the
        ' branch shown in the main form's branch label.
        If MainTransaction2.Visible = True Then

            MsgForm.MsgLabel.Text = "Please close transaction voucher."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        If BranchCombo.Text = MdiMainFrm.branchlbl.Text Then
            On Error GoTo aaa
            Me.WindowState = FormWindowState.Minimized
            MainTransaction2.MdiParent = MdiMainFrm
            ' The window is sized from the MDI parent. A 1366x768 parent gives a 1291x643 voucher
            ' window.
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The title comes from cell 1 and the voucher number from cell 5, and both are set
            ' after Show.
            MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
aaa:
        Else
            MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
    End Sub

    Private Sub logopnl_Click(sender As Object, e As EventArgs) Handles logopnl.Click

    End Sub

    Private Sub showtimer_Tick(sender As Object, e As EventArgs) Handles showtimer.Tick
        ' A one-shot timer that re-enables Button3, runs its click handler once and then stops.
        Button3.Enabled = True
        Button3_Click(sender, e)
        showtimer.Enabled = False
    End Sub

    Private Sub FillByEqlLedNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByEqlLedNameToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Button3 stays disabled while the ledger picker opened here is in use, until showtimer
        ' enables it again.
        Button3.Enabled = False
        MdiMainFrm.VCTemp.Text = "Ledgers"
        LedgerHead.Show()
        LedgerHead.TopMost = True
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        ' This check does not leave the method. It shows the message and starts Button2 blinking,
        ' and the steps below still run.
        If ComboBox2.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template, There is a template list in left corner."
            MsgForm.Show()
            MsgForm.TopMost = True
            BlinkTimer.Enabled = True
        End If
        ' Filters the company and report-title sources to the selected branch. For Main the
        ' filters are "ComBranch = 'Main'" and "RptBranch = 'Main'".
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim cTxtFile As String = appPath & "\BillWiseStatement.dll"

        Dim fleExists As Boolean
        Dim MyFile As StreamWriter
        fleExists = File.Exists(cTxtFile)
        If fleExists = True Then
            File.Delete(cTxtFile)
        End If

        MyFile = My.Computer.FileSystem.OpenTextFileWriter(cTxtFile, True)

        MyFile.WriteLine(ComboBox2.Text)
        MyFile.Close()
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\BillWiseStatement\" & ComboBox2.Text & ".rdlc"
        ReportViewer1.RefreshReport()
        ' Unlike pvtemplagridbtn, this also hides Panel9, which CloseBtn shows again.
        Panel9.Visible = False
        Panel5.Visible = False
        Panel11.Visible = True
        logopnl.Visible = False
        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        BVSettleDataGridView.Visible = False
        ReportViewer1.Dock = DockStyle.Fill
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens the current row's voucher like the double-click handler but without the branch and
        ' open-window checks. Errors end the method silently.
        On Error GoTo aaa
        Me.WindowState = FormWindowState.Minimized
        MainTransaction2.MdiParent = MdiMainFrm
        MainTransaction2.Width = MdiMainFrm.Width - 75
        MainTransaction2.Height = MdiMainFrm.Height - 125
        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
        MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
aaa:
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        StatementLockFrm.Show()
        StatementLockFrm.TopMost = True
    End Sub

    Private Sub BlinkTimer_Tick(sender As Object, e As EventArgs) Handles BlinkTimer.Tick
        ' Toggles Button2 on each tick. Any colour other than black becomes black, so the blink
        ' settles into black and red.
        If Button2.BackColor = Color.Black Then
            Button2.BackColor = Color.Red
        Else
            Button2.BackColor = Color.Black
        End If
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ' Exports the ledger grid through ExportVisibleColumnsToExcel.
        ExportVisibleColumnsToExcel(LedgerMainTBLDataGridView)
    End Sub

End Class
