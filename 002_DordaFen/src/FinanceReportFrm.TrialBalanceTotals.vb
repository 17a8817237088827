' Builds the closing rows of a trial balance grid and handles the form's data loading and report
' template files. TB_GenerateTotal sums the debit (column 6) and credit (column 7) cells of
' AccTBtblDataGridView. It appends a labelled difference row, an optional balancing row and a
' blank row, then calls TB_NetTotal, which re-sums every row, appends a TOTAL row, enables the
' output panels and runs the preview handler. TB_LoadLedgerOpeningBalance sums one ledger's debits
' and credits through the shared con connection. The template menu handlers rename a template
' between .rdlc and .rdl in the Templates\Reports\TrialBalance folder so it can be opened for
' editing and then restored.
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection
Imports System.IO
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Example: debits 1000 and credits 1200 give a difference of -200, so a balancing row of 200
    ''' is added on the debit side, and TB_NetTotal then shows 1200 in both columns.
    ''' </summary>
    Private Sub TB_GenerateTotal()
        Dim DrTotal, DrSum, CrTotal, CrSum As String


        ' The running sums are declared as String, so each addition depends on late-bound
        ' conversion of the cell values.
        DrSum = 0
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1 Step +1

            DrSum = DrSum + AccTBtblDataGridView.Rows(i).Cells(6).Value
        Next
        DrTotal = DrSum

        CrSum = 0
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1 Step +1

            CrSum = CrSum + AccTBtblDataGridView.Rows(i).Cells(7).Value
        Next

        CrTotal = CrSum

        ' Debit total minus credit total: a positive result means debits are larger, a negative
        ' one means credits are larger.
        diffbaltxt.Text = Val(DrTotal) - Val(CrTotal)
        Dim fstr As String
        ' The format string is "{0:" plus the main form's decimal places text plus "}". If that
        ' text were N2, the string would be "{0:N2}" and -1234.5 would format as "-1,234.50".
        fstr = "{0:" & "" & ""
        fstr += MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        diffbaltxt.Text = String.Format(fstr, CDbl(diffbaltxt.Text))
        ' Thousands separators are removed because Val stops reading at the first comma:
        ' "-1,234.50" would read back as -1 in the sign and zero checks below.
        diffbaltxt.Text = diffbaltxt.Text.Replace(",", String.Empty)

        ' The lines that follow write through CurrentRow, so they depend on this call leaving the
        ' newly added row current.
        MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        Dim DiffRow As DataGridViewRow
        DiffRow = AccTBtblDataGridView.CurrentRow

        ' This row only shows the difference in its label, styled teal on white. It has no debit
        ' or credit values of its own.
        DiffRow.Cells(2).Value = "DIFFERENCE" & " [" & diffbaltxt.Text & "]"
        DiffRow.DefaultCellStyle.BackColor = Color.Teal
        DiffRow.DefaultCellStyle.ForeColor = Color.White



        DiffRow = Nothing

        Dim ValString, FirstChar, DifString As String
        ValString = Val(diffbaltxt.Text)
        DifString = Val(diffbaltxt.Text)
        ' The sign comes from the first character of the Val result. DifString keeps the same
        ' number with its minus sign removed, so it can be written as a positive amount.
        FirstChar = Strings.Left(ValString, 1)
        If FirstChar = "-" Then
            DifString = Replace(DifString, "-", "")
        End If
        ' A zero difference adds no balancing row. Otherwise the amount goes on the smaller side:
        ' a negative difference (credits larger) fills the debit cell, a positive one fills the
        ' credit cell, and the other cell is set to "0".
        If Not Val(diffbaltxt.Text) = 0 Then
            MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "            " & "Difference"

            If FirstChar = "-" Then
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = DifString
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = "0"
            Else
                AccTBtblDataGridView.CurrentRow.Cells(6).Value = "0"
                AccTBtblDataGridView.CurrentRow.Cells(7).Value = DifString
            End If
        End If

        ' A blank spacer row separates the difference rows from the TOTAL row that TB_NetTotal
        ' appends.
        MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""

        ' This call must come after the rows above are added, because TB_NetTotal sums every grid
        ' row, balancing row included.
        TB_NetTotal()
    End Sub

    ''' <summary>
    ''' Sums columns 6 and 7 again over the whole grid, including any balancing row, and appends
    ''' them as a styled TOTAL row. It then enables Panel2 and Panel3 and calls the preview button
    ''' handler directly with no sender or event arguments.
    ''' </summary>
    Private Sub TB_NetTotal()
        Dim DrSum, CrSum, DrTotal As String
        DrSum = 0
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1 Step +1

            DrSum = DrSum + AccTBtblDataGridView.Rows(i).Cells(6).Value

        Next

        DrTotal = DrSum

        CrSum = 0
        For i As Integer = 0 To AccTBtblDataGridView.RowCount - 1 Step +1

            CrSum = CrSum + AccTBtblDataGridView.Rows(i).Cells(7).Value

        Next

        Dim CrTotal As String
        CrTotal = CrSum

        MonoGrid.SelectNewRow(AccTBtblDataGridView, AccTBtblBindingSource.AddNew())


        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "                   " & "TOTAL"
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = DrTotal
        AccTBtblDataGridView.CurrentRow.Cells(7).Value = CrTotal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White

        Panel2.Enabled = True
        Panel3.Enabled = True
        pvtemplatepreviewbtn_Click(Nothing, Nothing)
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Reloads LedgerMainTBL for the ledger name and date range typed in the tool strip. Any
    ''' failure is shown as a message and the table is not filled.
    ''' </summary>
    Private Sub FillByLedLedgerNameLedDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedDateRangeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads LedgerHeadTbl filtered by the tool strip's ledger-under text, and reports any
    ''' exception in a message box.
    ''' </summary>
    Private Sub FillByLedgerUnderToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedgerUnderToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedgerUnder(Me.DordaFenDBDataSet.LedgerHeadTbl, LedgerUnderToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the net balance (debits minus credits) of the current grid row's ledger, from OldDate
    ''' through PandLEndDate, to OpeningBalLBL with three decimals. Example: debits 1500 and credits
    ''' 1725.5 show "-225.500". It is filtered to the main form's branch unless AllCheck is ticked.
    ''' </summary>
    Private Sub TB_LoadLedgerOpeningBalance()
        ' With no financial year rows loaded, the label is left unchanged.
        If FinancialYearTBLDataGridView.RowCount = 0 Then Exit Sub

        If AllCheck.Checked = False Then
            Dim branch As String = MdiMainFrm.branchlbl.Text
            ' The ledger name comes from column 8 of the trial balance grid's current row, so a
            ' current row must exist.
            Dim ledger As String = AccTBtblDataGridView.CurrentRow.Cells(8).Value.ToString.Trim()
            Dim fromDate As DateTime = OldDate.Value.Date
            Dim endDate As DateTime = PandLEndDate.Value.Date

            Dim totalDr As Decimal = 0
            Dim totalCr As Decimal = 0

            ' The shared con field gets its connection string again on each call, taken from
            ' Form1's connection text box. It is opened and closed around each query separately.
            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

            ' Get total debit between the dates
            Using cmd As New SqlCommand("
    SELECT SUM(LedDr)
    FROM LedgerMainTBL 
    WHERE LedBranch = @Branch 
      AND LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con)

                cmd.Parameters.AddWithValue("@Branch", branch)
                cmd.Parameters.AddWithValue("@Ledger", ledger)
                cmd.Parameters.AddWithValue("@Start", fromDate)
                cmd.Parameters.AddWithValue("@End", endDate)
                con.Open()
                Dim result As Object = cmd.ExecuteScalar()
                con.Close()

                ' SUM over no matching rows returns NULL (DBNull), so a ledger with no entries in
                ' the range keeps a total of 0.
                If result IsNot DBNull.Value AndAlso result IsNot Nothing Then
                    totalDr = Convert.ToDecimal(result)
                End If
            End Using

            ' Get total credit between the dates
            Using cmd As New SqlCommand("
    SELECT SUM(LedCr)
    FROM LedgerMainTBL 
    WHERE LedBranch = @Branch 
      AND LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con)

                cmd.Parameters.AddWithValue("@Branch", branch)
                cmd.Parameters.AddWithValue("@Ledger", ledger)
                cmd.Parameters.AddWithValue("@Start", fromDate)
                cmd.Parameters.AddWithValue("@End", endDate)
                con.Open()
                Dim result As Object = cmd.ExecuteScalar()
                con.Close()

                If result IsNot DBNull.Value AndAlso result IsNot Nothing Then
                    totalCr = Convert.ToDecimal(result)
                End If
            End Using

            ' Net balance = Dr - Cr
            OpeningBalLBL.Text = (totalDr - totalCr).ToString("0.000")

        Else ' all Branch
            ' Same two queries as above but without the branch condition, so entries from every
            ' branch are added together.
            Dim ledger As String = AccTBtblDataGridView.CurrentRow.Cells(8).Value.ToString.Trim()
            Dim fromDate As DateTime = OldDate.Value.Date
            Dim endDate As DateTime = PandLEndDate.Value.Date

            Dim totalDr As Decimal = 0
            Dim totalCr As Decimal = 0

            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"

            ' Get total debit between the dates
            Using cmd As New SqlCommand("
    SELECT SUM(LedDr)
    FROM LedgerMainTBL 
    WHERE LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con)

                cmd.Parameters.AddWithValue("@Ledger", ledger)
                cmd.Parameters.AddWithValue("@Start", fromDate)
                cmd.Parameters.AddWithValue("@End", endDate)
                con.Open()
                Dim result As Object = cmd.ExecuteScalar()
                con.Close()

                If result IsNot DBNull.Value AndAlso result IsNot Nothing Then
                    totalDr = Convert.ToDecimal(result)
                End If
            End Using

            ' Get total credit between the dates
            Using cmd As New SqlCommand("
    SELECT SUM(LedCr)
    FROM LedgerMainTBL 
    WHERE LedLedgerName = @Ledger 
      AND LedDate BETWEEN @Start AND @End", con)

                cmd.Parameters.AddWithValue("@Ledger", ledger)
                cmd.Parameters.AddWithValue("@Start", fromDate)
                cmd.Parameters.AddWithValue("@End", endDate)
                con.Open()
                Dim result As Object = cmd.ExecuteScalar()
                con.Close()

                If result IsNot DBNull.Value AndAlso result IsNot Nothing Then
                    totalCr = Convert.ToDecimal(result)
                End If
            End Using

            ' Net balance = Dr - Cr
            OpeningBalLBL.Text = (totalDr - totalCr).ToString("0.000")
        End If

    End Sub

    ''' <summary>
    ''' The connection strings must be set before each Fill so that both tables load from the
    ''' database named in Form1. Afterwards the branch and start date are reset to the main form's
    ''' current branch and financial year start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccTBtblTableAdapter.Fill(Me.DordaFenDBDataSet.AccTBtbl)
        Me.PandLVerticalTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PandLVerticalTBLTableAdapter.Fill(Me.DordaFenDBDataSet.PandLVerticalTBL)


        notelbl.Visible = False
        BranchCombo.Text = MdiMainFrm.branchlbl.Text
        StartDate.Value = MdiMainFrm.ComFinancialYearStartDateTimePicker.Value

    End Sub

    ''' <summary>
    ''' Renames the selected template from .rdlc to .rdl (copy then delete) and opens the .rdl with
    ''' its associated program. Errors in this first half are not caught.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If



        Dim rootPath As String = My.Application.Info.DirectoryPath
        Dim edit1, edit2 As String
        edit1 = rootPath + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdlc"
        edit2 = rootPath + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdl"
        ' AllDialogs shows the Windows copy dialogs, and DoNothing makes a user cancel return
        ' quietly instead of raising an exception.
        FileIO.FileSystem.CopyFile(edit1, edit2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim filePath As String = edit1
        File.Delete(filePath)
        Dim urlpath As String = edit2
        Process.Start(urlpath)
        ' MsgBox blocks until dismissed, and the copy back to .rdlc below runs right after. Only
        ' edits saved in the editor before clicking OK reach the restored .rdlc.
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")


        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        ' From here on, any error jumps to L1 and ends the handler without a message.
        On Error GoTo L1
        Dim rootPath1 As String = My.Application.Info.DirectoryPath
        Dim edit3, edit4 As String
        edit3 = rootPath1 + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdl"
        edit4 = rootPath1 + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdlc"
        FileIO.FileSystem.CopyFile(edit3, edit4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim filePath2 As String = edit3
        File.Delete(filePath2)
L1:
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        ' Deletes the selected template's .rdlc and closes the form. Any error skips straight to
        ' L1, so neither the message nor the close happens.
        On Error GoTo L1
        Dim rootPath As String = My.Application.Info.DirectoryPath
        Dim edit1 As String
        edit1 = rootPath + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdlc"
        Dim filePath11 As String = edit1
        File.Delete(filePath11)
        MsgBox("Successfully Deleted.")
        Me.Close()
L1:
    End Sub

    ''' <summary>
    ''' Copies a template's .rdl back to .rdlc and removes the .rdl, the same restore step that ends
    ''' ReDesignTemplateToolStripMenuItem_Click. It can be run on its own when a template is still
    ''' in its .rdl form.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo L1
        Dim rootPath1 As String = My.Application.Info.DirectoryPath
        Dim edit3, edit4 As String
        edit3 = rootPath1 + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdl"
        edit4 = rootPath1 + "\Templates\Reports\TrialBalance\" + pvtemplatescmb.Text + ".rdlc"
        FileIO.FileSystem.CopyFile(edit3, edit4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim filePath2 As String = edit3
        File.Delete(filePath2)
L1:
    End Sub

    Private Sub OpenTemplateFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenTemplateFolderToolStripMenuItem.Click
        Dim rootPath1 As String = My.Application.Info.DirectoryPath
        Dim edit As String
        edit = rootPath1 + "\Templates\Reports\TrialBalance\"
        Dim urlpath As String = "Explorer.exe"
        ' The folder path is wrapped in quotes so Explorer receives it as one argument even if the
        ' install path contains spaces. Path.Combine with a single element returns that element
        ' unchanged.
        Dim str2 As String = """" & Path.Combine(New String() {edit}) & """"
        Process.Start(urlpath, str2)
    End Sub

End Class
End Namespace
