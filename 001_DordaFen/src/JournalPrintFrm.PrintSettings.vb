' Event handlers for a journal print form that loads voucher settings into a shared dataset,
' renders a local RDLC report and saves the chosen template back. The toolbar fill buttons pass
' text box values as filters to table adapters and show any exception in a message box. Button3 is
' the main render path: it picks the template from ComboBox2, applies an optional custom page
' size, refreshes the viewer and saves the template name into the current settings row. The save
' button and the preview timer both end in that path, and the close and print buttons clear the
' SQL connection pools after closing.
Imports Microsoft.Reporting.WinForms
Partial Public Class JournalPrintFrm
    Inherits System.Windows.Forms.Form

    Private Sub FillByVoucherNameVoucherBranchLastINVNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Click
        Try
            Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranchLastINVNo(Me.DordaFenDBDataSet.VoucherSettingTBL, VoucherNameToolStripTextBox.Text, VoucherBranchToolStripTextBox.Text, LastINVNoToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByVoucherNameVoucherBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVoucherNameVoucherBranchToolStripButton.Click
        Try
            Me.VoucherSettingTBLTableAdapter.FillByVoucherNameVoucherBranch(Me.DordaFenDBDataSet.VoucherSettingTBL, VoucherNameToolStripTextBox1.Text, VoucherBranchToolStripTextBox1.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Click
        Try
            ' CInt on the voucher number text throws for empty or non-numeric text such as "abc".
            ' The catch then shows the message and no fill runs.
            Me.LedgerVoucherTBLTableAdapter.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinVoucherNameToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text, New Nullable(Of Integer)(CInt(LedSinVoucherNoToolStripTextBox1.Text)))

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchToolStripButton.Click
        Try
            Me.CompanyTBLTableAdapter.FillByBranch(Me.DordaFenDBDataSet.CompanyTBL, ComBranchToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMasterVoucherMasterVCNoBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMasterVoucherMasterVCNoBranchToolStripButton.Click
        Try
            Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, MasterVoucherToolStripTextBox.Text, MasterVCNoToolStripTextBox.Text, BranchToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' An empty template name stops here, before any report path, page setting or database
        ' save.
        If ComboBox2.Text = "" Then

            Exit Sub

        Else
        End If

        ' The template is loaded from Templates\Vouchers under the program folder, using the
        ' selected name plus ".rdlc".
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Vouchers\" & ComboBox2.Text & ".rdlc"


        ' Unless the combo reads exactly "Enable", the viewer keeps whatever page settings it
        ' already had.
        If PrintPageSizeComboBox.Text = "Enable" Then
            ' Val reads the leading number and gives 0 for text that is not numeric. The factor
            ' 100 turns inches into hundredths of an inch, the unit PaperSize uses, so the A4
            ' preset 8.27 by 11.69 becomes 827 by 1169.
            Dim width = CStr(Val(PrintWidthTextBox.Text) * 100)
            Dim height = CStr(Val(PrintHeightTextBox.Text) * 100)
            Dim ps As New System.Drawing.Printing.PageSettings
            ps.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
            ' CInt rounds to the nearest integer, so a floating result just below 827 still gives
            ' 827.
            ps.PaperSize = New System.Drawing.Printing.PaperSize("Custom", CInt(width), CInt(height))
            ReportViewer1.SetPageSettings(ps)
        End If


        ' Refreshing after the path and page settings are set makes the render use them. Print
        ' layout then shows the pages at that paper size.
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        ' When a row is current, the template name is written to cell index 52 so the choice is
        ' saved with the voucher setting.
        If VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then VoucherSettingTBLDataGridView.CurrentRow.Cells(52).Value = ComboBox2.Text
        ' Validate and EndEdit push the pending grid edit, including the cell written above, into
        ' the dataset. Update then writes changed rows to the database; an exception here is not
        ' caught in this method.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)


        Timer2.Enabled = False
        Label4.Visible = False
    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The menu opens at the cursor's screen position.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub
    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' An error in printing, closing or clearing the pools jumps to the end. The remaining
        ' steps are skipped and the error message is shown.
        On Error GoTo L0
        ReportViewer1.PrintDialog()
        ' The form closes first and the pools are cleared after, so pooled connections of the
        ' process are dropped once the form is gone.
        Me.Close()
        Data.SqlClient.SqlConnection.ClearAllPools()
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Me.Close()
        Data.SqlClient.SqlConnection.ClearAllPools()

    End Sub
    Private Sub PrintTools_CheckedChanged(sender As Object, e As EventArgs) Handles PrintTools.CheckedChanged
        If PrintTools.Checked Then
            ReportViewer1.ShowToolBar = True
        Else
            ReportViewer1.ShowToolBar = False
        End If



    End Sub
    ''' <summary>
    ''' The grid is saved once here, and Button3_Click saves again after storing the template name.
    ''' This button therefore means save plus re-render.
    ''' </summary>
    Private Sub savebttn_Click(sender As Object, e As EventArgs) Handles savebttn.Click
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)

        Button3_Click(sender, e)
    End Sub
    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged


        ' Presets are in inches, and a template name that matches none of them leaves both text
        ' boxes unchanged.
        If PageSizeTemplateComboBox.Text = "A4" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"
        End If


        If PageSizeTemplateComboBox.Text = "Letter" Then

            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"

        End If

        If PageSizeTemplateComboBox.Text = "A5" Then

            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"

        End If

        If PageSizeTemplateComboBox.Text = "ThermalRoll" Then

            PrintWidthTextBox.Text = "3"
            PrintHeightTextBox.Text = "11"

        End If


    End Sub

    Private Sub PageSize_CheckedChanged(sender As Object, e As EventArgs) Handles PageSize.CheckedChanged

        If PageSize.Checked Then

            ' A height of 150 reveals the page size controls in the panel, and 5 collapses it to a
            ' thin strip.
            Panel8.Height = 150

        Else

            Panel8.Height = 5

        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' Access depends only on the main form's role label reading exactly "Admin".
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then

            TransactionsPrintSettings.ShowDialog()


        Else

            MsgBox("Admin Only")
        End If

    End Sub
    Private Sub RefreshTimer_Tick(sender As Object, e As EventArgs) Handles RefreshTimer.Tick
        ' The Load handler is rerun with e passed as the sender. Disabling the timer afterwards
        ' makes this a one-time reload.
        JournalPrintFrm_Load(e, e)
        RefreshTimer.Enabled = False
    End Sub
    Private Sub PageSizeSettingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSizeSettingToolStripMenuItem.Click
        ' The page size settings form opens modally, blocking this form until it closes.
        INVPrintSettingsFrm.ShowDialog()
    End Sub

    Private Sub EditContentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditContentsToolStripMenuItem.Click
        ' This menu item opens the same admin-only dialog as Button1, behind the same label check.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then

            TransactionsPrintSettings.ShowDialog()


        Else

            MsgBox("Admin Only")
        End If
    End Sub
    Private Sub previewtimer_Tick(sender As Object, e As EventArgs) Handles previewtimer.Tick
        ' Running save-and-render once, then disabling, turns the timer into a one-shot delayed
        ' preview.
        savebttn_Click(sender, e)
        previewtimer.Enabled = False
    End Sub


End Class
