' Builds a bill-wise statement of unsettled ledger entries for every customer or supplier account
' in the head grid, and manages the report templates used to show it. The build walks the account
' rows one at a time. For each account it filters the ledger binding source, stamps each entry
' with its age in days and sums one column. It then copies the rows and a total line into the
' LedgerAllMain grid. The chosen template name is kept as the first line of a text file in the
' application folder: it is read back when building and rewritten when the report is shown. The
' template menu handlers rename a template from .rdlc to .rdl for editing and back again, and they
' delete, copy or import templates through other forms.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Partial Public Class StatementAllStd
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Statements are built only for the Customer and Supplier groups. The POS package is refused
    ''' and the form is closed.
    ''' </summary>
    Private Sub billwisebtn_Click(sender As Object, e As EventArgs) Handles billwisebtn.Click
        If ComboBox1.Text = "Customer" Or ComboBox1.Text = "Supplier" Then

            If MdiMainFrm.PackageLBL.Text = "POS" Then
                MsgBox("For accessing this feature, Required to upgrade your package.")
                Me.Close()
            Else
                Panel12.Visible = True

                ' From here on, any error jumps to mycatch. A missing or unreadable settings file
                ' therefore only skips restoring the template name, and the statement is still
                ' built.
                On Error GoTo mycatch
                Dim pth = My.Application.Info.DirectoryPath
                Dim pth2 = pth & "\StatementOfAccountsAll.dll"
                Dim Reader2 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(pth2)
                Dim strLine2 As String
                strLine2 = Reader2.ReadLine
                ' ReadLine gives Nothing on an empty file, and VB compares Nothing equal to "". So
                ' both an empty file and a blank first line leave ComboBox2 as it was.
                Select Case strLine2

                    Case ""
                    Case Else
                        ComboBox2.Text = strLine2
                End Select

                Reader2.Close()
mycatch:
                ' With no accounts in the head grid there is nothing to iterate, so no statement
                ' is built.
                If LedgerHeadTblDataGridView.RowCount = 0 Then
                    MsgBox("Please select an account.")
                Else
                    ' Both action buttons are disabled and the wait cursor is shown for the whole
                    ' build. They are restored only after the account loop ends.
                    Button4.Enabled = False
                    billwisebtn.Enabled = False
                    Me.Cursor = Cursors.WaitCursor
                    ' The adapter takes its connection string from a text box on Form1 before Fill
                    ' reloads LedgerAllMain.
                    Me.LedgerAllMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.LedgerAllMainTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerAllMain)
                    LedgerAllMainDataGridView.Columns(11).Visible = True
                    LedgerAllMainDataGridView.Columns(12).Visible = True
                    LedgerAllMainDataGridView.Columns(16).Visible = True
                    LedgerAllMainDataGridView.Columns(10).Visible = False

                    ' The loop reads the account from CurrentRow, so it first rewinds to the first
                    ' account and moves forward with MoveNext at the end of each pass.
                    ' Val(RowCount + 1) - 1 equals RowCount, so 3 account rows give passes 1 to 3.
                    LedgerHeadTblBindingSource.MoveFirst()
                    For d As Integer = 1 To Val(LedgerHeadTblDataGridView.RowCount + 1) - 1


                        ' Four filter variants exist. JournalsChk decides whether Journal vouchers
                        ' are excluded, and AllCheck decides whether the branch restriction is
                        ' left out. Cell 0 of the account row holds the ledger name and cell 1
                        ' holds its type.
                        If JournalsChk.Checked = False Then

                            If AllCheck.Checked = True Then
                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Then
                                    ' Customer entries in the date range with status "Non Settled"
                                    ' are kept. Receipts, sales returns and journals are excluded.
                                    ' The dates are compared as the text of the two pickers.
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "'"
                                End If

                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then
                                    ' Supplier entries use the same rule, except that purchase
                                    ' returns are excluded instead of sales returns.
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "'"
                                End If
                            End If

                            If AllCheck.Checked = False Then

                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Then
                                    ' With AllCheck cleared, entries must also belong to the
                                    ' branch chosen in BranchCombo.
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "'"
                                End If

                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "'"
                                End If

                            End If

                        End If

                        ' Journals included: these filters match the ones above without the
                        ' Journal exclusion.
                        If JournalsChk.Checked = True Then
                            If AllCheck.Checked = True Then
                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Then
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'"
                                End If

                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Purchase Return" & "'"
                                End If
                            End If

                            If AllCheck.Checked = False Then
                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Then
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'"
                                End If

                                If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then
                                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "' and LedStatus = '" & "Non Settled" & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Purchase Return" & "'"
                                End If
                            End If

                        End If

                        ' The filtered entries are sorted by column 0 ascending, so the copied
                        ' block below lists them in that order.
                        LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

                        ' Cell 23 gets the number of days from the entry's column 0 date to the
                        ' end date. An entry dated ten days before EndDate gets 10.
                        For b = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
                            LedgerMainTBLDataGridView.Rows(b).Cells(23).Value = DateDiff(DateInterval.Day, LedgerMainTBLDataGridView.Rows(b).Cells(0).Value, EndDate.Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        Next

                        ' The running sum of column 19 is held as text. Each addition converts it
                        ' to a number and back, and the result is shown in billwisetotaltxt.
                        Dim billwisetotal As String = 0

                        For c = 0 To LedgerMainTBLDataGridView.RowCount - 1 Step 1
                            billwisetotal = billwisetotal + LedgerMainTBLDataGridView.Rows(c).Cells(19).Value
                        Next

                        ' The total is parked in the text box and read back with Val for the total
                        ' row at the end of this account's block.
                        billwisetotaltxt.Text = billwisetotal

                        ' An account with no matching entries adds nothing to LedgerAllMain, not
                        ' even spacer rows.
                        If LedgerMainTBLDataGridView.RowCount = 0 Then

                        Else
                            ' Two blank rows separate this account's block from the one before it.
                            LedgerAllMainBindingSource.AddNew()
                            LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = ""
                            LedgerAllMainBindingSource.AddNew()
                            LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = ""

                            ' The copy also walks the entries through CurrentRow with MoveNext,
                            ' using the same RowCount arithmetic as the outer loop.
                            LedgerMainTBLBindingSource.MoveFirst()
                            For c As Integer = 1 To Val(LedgerMainTBLDataGridView.RowCount + 1) - 1

                                LedgerAllMainBindingSource.AddNew()
                                ' Source columns 0, 6, 17, 7 to 14 and 18 to 23 map in order to
                                ' target columns 0 to 16. The target therefore gets the amount
                                ' summed above in column 12 and the age in days in column 16.
                                LedgerAllMainDataGridView.CurrentRow.Cells(0).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(0).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(1).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(2).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(17).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(3).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(4).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(9).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(6).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(10).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(7).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(11).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(8).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(12).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(9).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(13).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(10).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(11).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(18).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(12).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(19).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(13).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(20).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(14).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(21).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(15).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(22).Value
                                LedgerAllMainDataGridView.CurrentRow.Cells(16).Value = LedgerMainTBLDataGridView.CurrentRow.Cells(23).Value
                                LedgerMainTBLBindingSource.MoveNext()
                            Next

                            ' Rewinding leaves the ledger grid at its first entry before the next
                            ' account resets the filter.
                            LedgerMainTBLBindingSource.MoveFirst()

                            ' The closing row puts "Total" in column 5 and the account's sum in
                            ' column 12, the column that holds the copied amounts.
                            LedgerAllMainBindingSource.AddNew()
                            LedgerAllMainDataGridView.CurrentRow.Cells(5).Value = "Total"
                            LedgerAllMainDataGridView.CurrentRow.Cells(12).Value = Val(billwisetotaltxt.Text)
                        End If
                        ' Moves to the next account so the next pass reads a new CurrentRow. The
                        ' head source is rewound once the loop ends.
                        LedgerHeadTblBindingSource.MoveNext()
                    Next
                    LedgerHeadTblBindingSource.MoveFirst()

                    logopnl.Visible = False
                    Button4.Enabled = True
                    billwisebtn.Enabled = True
                    Me.Cursor = Cursors.Default
                End If
            End If
        Else
            MsgBox("Please select account group customer or supplier")
        End If
    End Sub


    ''' <summary>
    ''' While the report is on screen, Close acts as "back to the grid". Only when the grid is
    ''' showing does it close the form.
    ''' </summary>
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        If ReportViewer1.Visible Then
            logopnl.Visible = False
            LedgerAllMainDataGridView.Visible = True
            ReportViewer1.Visible = False
            Panel13.Visible = False
        Else

            Me.Close()

        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Panel11_Paint(sender As Object, e As PaintEventArgs) Handles Panel11.Paint

    End Sub


    ''' <summary>
    ''' Opens the template menu (redesign, refresh, delete, copy, import) at the mouse position.
    ''' </summary>
    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Panel9_Paint(sender As Object, e As PaintEventArgs) Handles Panel9.Paint

    End Sub

    ''' <summary>
    ''' Shows the statement with the selected template and remembers that choice for the next build.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click


        If ComboBox2.Text = "" Then
            MsgBox("Please select a template")
        Else

            logopnl.Visible = False
            LedgerAllMainDataGridView.Visible = False
            ReportViewer1.Visible = True

            Dim pth = My.Application.Info.DirectoryPath
            Dim pth2 = pth & "\StatementOfAccountsAll.dll"
            Dim fil As String = pth2
            ' The settings file is deleted before being opened in append mode. This leaves the
            ' current template name as its only line, which is the line read back by the bill-wise
            ' build.
            If System.IO.File.Exists(fil) = True Then
                System.IO.File.Delete(fil)
            End If
            Dim obj3 As System.IO.StreamWriter
            obj3 = My.Computer.FileSystem.OpenTextFileWriter(pth2, True)
            obj3.WriteLine(ComboBox2.Text)
            obj3.Close()

            ' The report definition is loaded by name from the StatementOfAccountsAll templates
            ' folder under the application directory.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\StatementOfAccountsAll\" + ComboBox2.Text + ".rdlc"


            ' The company and report title records are narrowed to the selected branch, so the
            ' report reads that branch's rows.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
            ' The title, date range and branch are written into the current title record and saved
            ' through Update before RefreshReport. The report then renders the values just
            ' entered.
            RptTittleTextBox.Text = MoveLbl.Text
            RptDateFrmAndToTextBox.Text = StartDate.Text & " To " & EndDate.Text
            RptBranchTextBox.Text = BranchCombo.Text
            Me.Validate()
            ReportTittleBindingSource.EndEdit()
            ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Redesign renames the template to .rdl and opens it with the program associated with that
    ''' extension. The message box then blocks until dismissed. Closing it copies the .rdl back to
    ''' .rdlc and deletes the .rdl, so edits must be saved before pressing OK.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim pth = My.Application.Info.DirectoryPath
            Dim pth1 = pth & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdlc"
            Dim pth2 = pth & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdl"
            ' AllDialogs shows the copy progress and any overwrite prompt. With DoNothing,
            ' cancelling a dialog ends the copy quietly instead of raising an error.
            FileIO.FileSystem.CopyFile(pth1, pth2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim fil = pth1
            System.IO.File.Delete(fil)
            ' The process handle is not waited on; only the following message box pauses this
            ' method.
            Dim ObjShl As Process = Process.Start(pth2)

            MsgBox("After finish editing,     1) Select one of another template and click to show." _
&
     "      2) Select new designed template and click to show. "
      )


            If ComboBox2.Text = "" Then
                MsgBox("Please Select A Template")
            Else

                ' A failure while restoring jumps past the rest, which can leave only the .rdl
                ' file. The Refresh Template menu item performs the same restore later.
                On Error GoTo mycatch
                Dim pth4 = My.Application.Info.DirectoryPath
                Dim pth5 = pth4 & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdl"
                Dim pth3 = pth4 & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(pth5, pth3, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Dim fil2 = pth5
                System.IO.File.Delete(fil2)
mycatch:
            End If
        End If

    End Sub

    ''' <summary>
    ''' The import form is opened as a child of the main MDI window and told which template family
    ''' to import through linkhead. This form is then closed and all SQL connection pools are
    ''' cleared.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "statementall"
        Me.Close()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' The copy form is shown modally with the current template name. This form closes once the
    ''' copy form is dismissed.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Statement Templates All"
        TemplateCopyFrm.PrecentName.Text = ComboBox2.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deleting removes only the .rdlc file of the selected template. File.Delete raises no error
    ''' for a missing file, so the success message also appears when nothing was there to delete.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click

        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
        Else

            On Error GoTo mycatch
            Dim pth = My.Application.Info.DirectoryPath
            Dim pth2 = pth & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdlc"
            Dim fil2 = pth2
            System.IO.File.Delete(fil2)
            MsgBox("Successfully Deleted.")
            Me.Close()
mycatch:
        End If

    End Sub

    ''' <summary>
    ''' Refresh repeats the second half of Redesign. It copies the edited .rdl back to .rdlc and
    ''' removes the .rdl, and any error is skipped silently.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template")
        Else

            On Error GoTo mycatch
            Dim pth = My.Application.Info.DirectoryPath
            Dim pth1 = pth & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdl"
            Dim pth4 = pth & "\Templates\Reports\StatementOfAccountsAll\" & ComboBox2.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(pth1, pth4, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim fil = pth1
            System.IO.File.Delete(fil)
mycatch:
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    ''' <summary>
    ''' The salesman list is visible only while the salesman option is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ComboBox3.Visible = True
        Else
            ComboBox3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The account list is re-filtered only for these five ledger types. When CheckBox1 is ticked,
    ''' it is further narrowed to accounts whose default salesman matches ComboBox3.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox1.Text = "Customer" Or ComboBox1.Text = "Supplier" Or ComboBox1.Text = "Income" Or ComboBox1.Text = "Expenses" Or ComboBox1.Text = "Employee" Then
            If CheckBox1.Checked = True Then

                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='" & ComboBox1.Text & "'and LedDefaultSalesMan ='" & ComboBox3.Text & "'"
            Else
                LedgerHeadTblBindingSource.Filter = "LedLedgerType ='" & ComboBox1.Text & "'"
            End If
        End If
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs)

    End Sub

End Class
