' Runs the open and close stages of a point-of-sale Z-report shift and manages the report
' templates that display it. A confirmed Done click time-stamps the opening or the closing stage
' and saves twelve currency box values to single-line text files beside the executable. It then
' writes the bound fields on TabPage2 back through the ZPOSReport table adapter. After an opening
' it hands the shift to other forms and closes; after a closing it loads the shift's transactions,
' rewrites the branch's ReportTittle row and shows the report. The "Save" text of
' ZOpeningSaveLabel1 and ZClosingSaveLabel1 is the only state marking which stage is done.
' Template handlers rename .rdlc files under Templates\Reports\Z-Report to .rdl for editing and
' back, and preview and print share the selected template name.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only a Yes answer does anything; No and Cancel leave the form and database untouched. Each
    ''' Yes advances one stage: the first stamps the opening, the second stamps the closing, and any
    ''' later Yes only re-saves fields and reruns the report step.
    ''' </summary>
    Private Sub doneBtn_Click(sender As Object, e As EventArgs) Handles doneBtn.Click

        Select Case MsgBox("are you sure? ", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes

                ' Blank opening amounts become "0" because the write-back loop below skips
                ' controls with empty text. Without this, a blank box would leave the row's
                ' opening values unset.
                If Openradio.Checked = True Then
                    If ZOpeningCashTextBox.Text = "" Then
                        ZOpeningCashTextBox.Text = 0
                    End If
                    If ZOpeningBankTextBox.Text = "" Then
                        ZOpeningBankTextBox.Text = 0
                    End If
                End If

                ' The closing amounts get the same zero default, for the same reason.
                If CloseRadio.Checked = True Then
                    If ZClosingCashTextBox.Text = "" Then
                        ZClosingCashTextBox.Text = 0
                    End If
                    If ZClosingBankTextBox.Text = "" Then
                        ZClosingBankTextBox.Text = 0
                    End If
                End If

                ' The label text acts as a two-step switch. While the opening label is not "Save",
                ' this click records the opening. Once it is "Save", the click records the closing
                ' instead. When both labels read "Save", neither timestamp is touched again.
                If ZOpeningSaveLabel1.Text <> "Save" Then

                    starttimepicker.Value = DateAndTime.Now
                    startdatepicker.Value = DateAndTime.Now
                    ' The stamp joins the two pickers' displayed text, so its format follows each
                    ' picker's Format setting, e.g. "<date text> - <time text>".
                    ZOpeningTimeTextBox.Text = startdatepicker.Text & " - " & starttimepicker.Text

                    ZOpeningSaveLabel1.Text = "Save"
                Else
                    If ZClosingSaveLabel1.Text <> "Save" Then

                        starttimepicker.Value = DateAndTime.Now
                        startdatepicker.Value = DateAndTime.Now
                        ZClosingTimeTextBox.Text = startdatepicker.Text & " - " & starttimepicker.Text
                        ' The closing date picker takes the same moment. It later serves as the
                        ' upper bound of the transaction query, while startdatepicker gives the
                        ' lower bound.
                        ZClosingdateDateTimePicker.Value = startdatepicker.Value

                        ZClosingSaveLabel1.Text = "Save"
                    End If
                End If

                'Currency01  ' For Currency Box
                Dim path01 As String = My.Application.Info.DirectoryPath
                ' Each currency file is deleted and then opened in append mode, so it ends up
                ' holding exactly one line: the box's current text. The other eleven blocks below
                ' repeat this pattern with their own box and file name.
                Dim myfilename01 As String = path01 + "\" + "Currency01.dll"
                If IO.File.Exists(myfilename01) Then
                    IO.File.Delete(myfilename01)
                End If
                Dim objWriter01 As System.IO.StreamWriter
                objWriter01 = My.Computer.FileSystem.OpenTextFileWriter(myfilename01, True)
                objWriter01.WriteLine(Currency01.Text)
                objWriter01.Close()   'Close the text file when done with it 

                'Currency02  ' For Currency Box
                Dim path02 As String = My.Application.Info.DirectoryPath
                Dim myfilename02 As String = path02 + "\" + "Currency02.dll"
                If IO.File.Exists(myfilename02) Then
                    IO.File.Delete(myfilename02)
                End If
                Dim objWriter02 As System.IO.StreamWriter
                objWriter02 = My.Computer.FileSystem.OpenTextFileWriter(myfilename02, True)
                objWriter02.WriteLine(Currency02.Text)
                objWriter02.Close()   'Close the text file when done with it 

                'Currency03  ' For Currency Box
                Dim path03 As String = My.Application.Info.DirectoryPath
                Dim myfilename03 As String = path03 + "\" + "Currency03.dll"
                If IO.File.Exists(myfilename03) Then
                    IO.File.Delete(myfilename03)
                End If
                Dim objWriter03 As System.IO.StreamWriter
                objWriter03 = My.Computer.FileSystem.OpenTextFileWriter(myfilename03, True)
                objWriter03.WriteLine(Currency03.Text)
                objWriter03.Close()   'Close the text file when done with it 

                'Currency04  ' For Currency Box
                Dim path04 As String = My.Application.Info.DirectoryPath
                Dim myfilename04 As String = path04 + "\" + "Currency04.dll"
                If IO.File.Exists(myfilename04) Then
                    IO.File.Delete(myfilename04)
                End If
                Dim objWriter04 As System.IO.StreamWriter
                objWriter04 = My.Computer.FileSystem.OpenTextFileWriter(myfilename04, True)
                objWriter04.WriteLine(Currency04.Text)
                objWriter04.Close()   'Close the text file when done with it 

                'Currency05  ' For Currency Box
                Dim path05 As String = My.Application.Info.DirectoryPath
                Dim myfilename05 As String = path05 + "\" + "Currency05.dll"
                If IO.File.Exists(myfilename05) Then
                    IO.File.Delete(myfilename05)
                End If
                Dim objWriter05 As System.IO.StreamWriter
                objWriter05 = My.Computer.FileSystem.OpenTextFileWriter(myfilename05, True)
                objWriter05.WriteLine(Currency05.Text)
                objWriter05.Close()   'Close the text file when done with it 

                'Currency06  ' For Currency Box
                Dim path06 As String = My.Application.Info.DirectoryPath
                Dim myfilename06 As String = path06 + "\" + "Currency06.dll"
                If IO.File.Exists(myfilename06) Then
                    IO.File.Delete(myfilename06)
                End If
                Dim objWriter06 As System.IO.StreamWriter
                objWriter06 = My.Computer.FileSystem.OpenTextFileWriter(myfilename06, True)
                objWriter06.WriteLine(Currency06.Text)
                objWriter06.Close()   'Close the text file when done with it

                'Currency07  ' For Currency Box
                Dim path07 As String = My.Application.Info.DirectoryPath
                Dim myfilename07 As String = path07 + "\" + "Currency07.dll"
                If IO.File.Exists(myfilename07) Then
                    IO.File.Delete(myfilename07)
                End If
                Dim objWriter07 As System.IO.StreamWriter
                objWriter07 = My.Computer.FileSystem.OpenTextFileWriter(myfilename07, True)
                objWriter07.WriteLine(Currency07.Text)
                objWriter07.Close()   'Close the text file when done with it 

                'Currency08  ' For Currency Box
                Dim path08 As String = My.Application.Info.DirectoryPath
                Dim myfilename08 As String = path08 + "\" + "Currency08.dll"
                If IO.File.Exists(myfilename08) Then
                    IO.File.Delete(myfilename08)
                End If
                Dim objWriter08 As System.IO.StreamWriter
                objWriter08 = My.Computer.FileSystem.OpenTextFileWriter(myfilename08, True)
                objWriter08.WriteLine(Currency08.Text)
                objWriter08.Close()   'Close the text file when done with it 

                'Currency09  ' For Currency Box
                Dim path09 As String = My.Application.Info.DirectoryPath
                Dim myfilename09 As String = path09 + "\" + "Currency09.dll"
                If IO.File.Exists(myfilename09) Then
                    IO.File.Delete(myfilename09)
                End If
                Dim objWriter09 As System.IO.StreamWriter
                objWriter09 = My.Computer.FileSystem.OpenTextFileWriter(myfilename09, True)
                objWriter09.WriteLine(Currency09.Text)
                objWriter09.Close()   'Close the text file when done with it

                'Currency10  ' For Currency Box
                Dim path10 As String = My.Application.Info.DirectoryPath
                Dim myfilename10 As String = path10 + "\" + "Currency10.dll"
                If IO.File.Exists(myfilename10) Then
                    IO.File.Delete(myfilename10)
                End If
                Dim objWriter10 As System.IO.StreamWriter
                objWriter10 = My.Computer.FileSystem.OpenTextFileWriter(myfilename10, True)
                objWriter10.WriteLine(Currency10.Text)
                objWriter10.Close()   'Close the text file when done with it

                'Currency11  ' For Currency Box
                Dim path11 As String = My.Application.Info.DirectoryPath
                Dim myfilename11 As String = path11 + "\" + "Currency11.dll"
                If IO.File.Exists(myfilename11) Then
                    IO.File.Delete(myfilename11)
                End If
                Dim objWriter11 As System.IO.StreamWriter
                objWriter11 = My.Computer.FileSystem.OpenTextFileWriter(myfilename11, True)
                objWriter11.WriteLine(Currency11.Text)
                objWriter11.Close()   'Close the text file when done with it

                'Currency12  ' For Currency Box
                Dim path12 As String = My.Application.Info.DirectoryPath
                Dim myfilename12 As String = path12 + "\" + "Currency12.dll"
                If IO.File.Exists(myfilename12) Then
                    IO.File.Delete(myfilename12)
                End If
                Dim objWriter12 As System.IO.StreamWriter
                objWriter12 = My.Computer.FileSystem.OpenTextFileWriter(myfilename12, True)
                objWriter12.WriteLine(Currency12.Text)
                objWriter12.Close()   'Close the text file when done with it

                ' Validate commits the focused control's pending edit. The loop then pushes only
                ' TabPage2 controls that have text into the current row, so empty fields keep
                ' whatever the row already holds. EndEdit commits the row before Update sends the
                ' changes to the database.
                Me.Validate()
                For Each b As Binding In BindingContext(ZPOSReportBindingSource).Bindings
                    If b.Control.Parent Is TabPage2 AndAlso b.Control.Text <> "" Then b.WriteValue()
                Next
                Me.ZPOSReportBindingSource.EndEdit()
                Me.ZPOSReportTableAdapter.Update(Me.DordaFenDBDataSet)

                ' Once a stage is saved, its amount boxes are locked so the stored figures can't
                ' be edited on this form. They stay enabled while the stage is still open.
                If ZOpeningSaveLabel1.Text = "Save" Then
                    ZOpeningCashTextBox.Enabled = False
                    ZOpeningBankTextBox.Enabled = False
                Else
                    ZOpeningCashTextBox.Enabled = True
                    ZOpeningBankTextBox.Enabled = True
                End If

                If ZClosingSaveLabel1.Text = "Save" Then
                    ZClosingCashTextBox.Enabled = False
                    ZClosingBankTextBox.Enabled = False
                Else
                    ZClosingCashTextBox.Enabled = True
                    ZClosingBankTextBox.Enabled = True
                End If

                ' After the opening alone, the shift label is copied into the main frame and
                ' MainTransaction2 so new transactions carry it, and this form closes. In that
                ' case the closing-stage block below is skipped because its condition is false.
                If ZOpeningSaveLabel1.Text = "Save" And ZClosingSaveLabel1.Text <> "Save" Then
                    MdiMainFrm.ShiftTXT.Text = ShiftLBL.Text
                    MainTransaction2.ShiftTXT.Text = ShiftLBL.Text
                    Close()
                End If

                ' Reached only when both stages are saved. The shift's transactions are filled for
                ' the branch, the user chosen in ComboBox1 and the shift, between startdatepicker
                ' and ZClosingdateDateTimePicker. Two binding sources then view the same table,
                ' one filtered to Sales and one to Sales Return.
                If ZOpeningSaveLabel1.Text = "Save" And ZClosingSaveLabel1.Text = "Save" Then

                    ' The adapter's connection string is taken from Form1's text box at the moment
                    ' of the query, so it always uses the connection currently shown there.
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, ComboBox1.Text, ShiftLBL.Text, startdatepicker.Value, ZClosingdateDateTimePicker.Value)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'"

                    Me.TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'"


                    generatedatpicker.Value = Date.Now
                    reportgeneratedtime.Value = Date.Now
                    conRT.ConnectionString = Form1.DTConText.Text
                    ' conRT is reused for four separate updates; each one opens, executes and
                    ' closes the connection. Closing first avoids the exception that
                    ' SqlConnection.Open throws on a connection that is already open.
                    If conRT.State = ConnectionState.Open Then conRT.Close()
                    conRT.Open()

                    cmdRT = conRT.CreateCommand
                    cmdRT.CommandType = CommandType.Text

                    ' Sets the report heading of the branch's ReportTittle row to "Z-Report".
                    ' Every update that follows is matched on the same RptBranch parameter.
                    cmdRT.CommandText = "Update ReportTittle SET RptTittle = '" & "Z-Report" & "' where RptBranch = @RptBranch"
                    cmdRT.Parameters.AddWithValue("@RptBranch", MdiMainFrm.branchlbl.Text)
                    cmdRT.ExecuteNonQuery()
                    conRT.Close()

                    conRT.ConnectionString = Form1.DTConText.Text
                    If conRT.State = ConnectionState.Open Then conRT.Close()

                    conRT.Open()
                    cmdRT = conRT.CreateCommand
                    cmdRT.CommandType = CommandType.Text
                    ' Clears the date-range caption, because a Z-report covers one shift rather
                    ' than a chosen period.
                    cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = '" & "" & "' where RptBranch = @RptBranch"
                    cmdRT.Parameters.AddWithValue("@RptBranch", MdiMainFrm.branchlbl.Text)
                    cmdRT.ExecuteNonQuery()
                    conRT.Close()

                    conRT.ConnectionString = Form1.DTConText.Text
                    If conRT.State = ConnectionState.Open Then conRT.Close()
                    ' Built from the two pickers just set to now, e.g. "Report Generated At : "
                    ' followed by the date text, a space and the time text.
                    Dim ReportGeneratedAt As String = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                    conRT.Open()
                    cmdRT = conRT.CreateCommand
                    cmdRT.CommandType = CommandType.Text
                    cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
                    cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", ReportGeneratedAt)
                    cmdRT.Parameters.AddWithValue("@RptBranch", MdiMainFrm.branchlbl.Text)
                    cmdRT.ExecuteNonQuery()
                    conRT.Close()

                    conRT.ConnectionString = Form1.DTConText.Text
                    If conRT.State = ConnectionState.Open Then conRT.Close()
                    conRT.Open()
                    cmdRT = conRT.CreateCommand
                    cmdRT.CommandType = CommandType.Text
                    ' The literal 0 is concatenated into the SQL text, so the column is set to '0'
                    ' for this branch.
                    cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '" & 0 & "' where RptBranch = @RptBranch"
                    cmdRT.Parameters.AddWithValue("@RptBranch", MdiMainFrm.branchlbl.Text)
                    cmdRT.ExecuteNonQuery()
                    conRT.Close()


                    ' ReportTittle is refilled so the report reads the values just written. The
                    ' filters then narrow the company and title data to the current branch's rows.
                    Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
                    Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
                    Me.ReportTittleBindingSource.Filter = "RptBranch = '" & MdiMainFrm.branchlbl.Text & "'"

                    ' Switches to the third tab (index 2) and then runs Button2's click handler
                    ' with the same sender and arguments.
                    Me.TabControl1.SelectedIndex = 2
                    Call Button2_Click(sender, e)
                End If

            Case MsgBoxResult.No

            Case MsgBoxResult.Cancel

        End Select
    End Sub

    ''' <summary>
    ''' Previews the selected template. The template name is stored in Z-Report.dll beside the
    ''' executable, using the same delete-then-append pattern, so the file holds one line. The grid
    ''' is then swapped for the report viewer, which loads the matching .rdlc file.
    ''' </summary>
    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs) Handles pvtemplagridbtn.Click

        If templates.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        Dim path As String = My.Application.Info.DirectoryPath
        Dim myfilename As String = path + "\" + "Z-Report.dll"
        If IO.File.Exists(myfilename) Then
            IO.File.Delete(myfilename)
        End If
        Dim objWriter As System.IO.StreamWriter
        objWriter = My.Computer.FileSystem.OpenTextFileWriter(myfilename, True)
        objWriter.WriteLine(templates.Text)
        objWriter.Close()   'Close the text file when done with it

        TransactionSingleTBLDataGridView.Visible = False

        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.Dock = DockStyle.Fill
        ' For a template named Basic, the path becomes <application
        ' folder>\Templates\Reports\Z-Report\Basic.rdlc.
        Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' Opens the template menu at the current screen position of the mouse.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Renames the template to .rdl by copying it and deleting the .rdlc, then opens the .rdl with
    ''' its associated program. Process.Start does not wait for that program, but the modal message
    ''' box pauses this handler until it is dismissed. Only then is the .rdl copied back to .rdlc
    ''' and deleted.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If templates.Text = "" Then

            MsgBox("Please Select A Template")
        Else

            Dim path As String = My.Application.Info.DirectoryPath

            Dim myfilename As String = path & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
            Dim saveAsFilename As String = path & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"

            ' AllDialogs shows the shell's progress and overwrite dialogs. If the user cancels,
            ' DoNothing makes CopyFile return without throwing, and execution continues to the
            ' delete.
            FileIO.FileSystem.CopyFile(myfilename, saveAsFilename, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            IO.File.Delete(myfilename)
            System.Diagnostics.Process.Start(saveAsFilename)

            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If templates.Text = "" Then

                MsgBox("Please Select A Template")
            Else
                ' Any error in the copy-back or delete jumps to ErrorHandler, which simply ends
                ' the method. The template may then be left as .rdl, which Refresh Template
                ' converts back.
                On Error GoTo ErrorHandler

                Dim path1 As String = My.Application.Info.DirectoryPath

                Dim saveAsFilename1 As String = path1 & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"
                Dim myfilename1 As String = path1 & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"

                FileIO.FileSystem.CopyFile(saveAsFilename1, myfilename1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

                IO.File.Delete(saveAsFilename1)
ErrorHandler:
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes the report heading and the current template name to the copy dialog. After the modal
    ''' dialog returns, this form closes.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Z-Report"
        TemplateCopyFrm.PrecentName.Text = templates.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Deletes the selected .rdlc template and closes the form. If the delete fails, On Error jumps
    ''' past the message and the close, so the form stays open without any notice.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If templates.Text = "" Then

            MsgBox("Please Select A Template")
        Else
            On Error GoTo ErrorHandler

            Dim path As String = My.Application.Info.DirectoryPath

            Dim myfilename As String = path & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"
            IO.File.Delete(myfilename)

            MsgBox("Successfully Deleted.")

            Me.Close()

ErrorHandler:
        End If
    End Sub
    ''' <summary>
    ''' Restores a template left as .rdl back to .rdlc and removes the .rdl. Errors, such as no .rdl
    ''' existing, end the method silently.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If templates.Text = "" Then

            MsgBox("Please Select A Template")
        Else

            On Error GoTo ErrorHandler
            Dim path As String = My.Application.Info.DirectoryPath
            Dim myfilename As String = path & "\Templates\Reports\Z-Report\" & templates.Text & ".rdl"
            Dim saveAsFilename As String = path & "\Templates\Reports\Z-Report\" & templates.Text & ".rdlc"

            FileIO.FileSystem.CopyFile(myfilename, saveAsFilename, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            IO.File.Delete(myfilename)

ErrorHandler:
        End If
    End Sub
    Private Sub DownloadTemplatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadTemplatesToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Shows the import form as an MDI child of the main frame and labels it for Z-Report before
    ''' closing this form.
    ''' </summary>
    Private Sub ImportTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplateToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Z-Report"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves pending edits through all bindings, unlike the Done button's TabPage2-only write-back.
    ''' It then switches to tab index 3 and runs the preview. The save happens even when no template
    ''' is selected.
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        Me.Validate()
        Me.ZPOSReportBindingSource.EndEdit()
        Me.ZPOSReportTableAdapter.Update(Me.DordaFenDBDataSet)
        Me.TabControl1.SelectedIndex = 3

        If templates.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If

        pvtemplagridbtn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Fills ZPOSReport by the branch, user and date typed into the toolstrip boxes. Any exception
    ''' is shown in a message box rather than thrown.
    ''' </summary>
    Private Sub FillByBranchUserDateEqToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchUserDateEqToolStripButton.Click
        Try
            Me.ZPOSReportTableAdapter.FillByBranchUserDateEq(Me.DordaFenDBDataSet.ZPOSReport, ZBranchToolStripTextBox1.Text, ZUserToolStripTextBox1.Text, ZdateToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
