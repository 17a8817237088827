' Handles the tax form's menu and button events that manage report template files on disk and open
' filtered tax-category detail views. The template handlers build a path under the application
' folder's Templates\Reports subfolders from one of three template combo boxes (PV, profit margin,
' summary). They then turn a .rdl file into a .rdlc by copying it and deleting the original,
' delete a .rdlc, or pass the name to TemplateCopyFrm. The bt buttons restore a combo's text from
' the first line of a file beside the executable. The sales-details handler reads the selected tax
' category, sets the transactions filter, switches tab and shows either the plain grid or a report
' viewer, depending on whether a template is chosen.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the selected PV template from a .rdl file into a .rdlc file in the same folder by
    ''' copying it and then removing the .rdl source.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' An empty combo stops the handler before any path is built, so no file is touched.
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            ' Any runtime error jumps straight to the label at the end, so the later steps are
            ' skipped and no message is shown.
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            ' Example: with the combo showing Monthly, the source is <app
            ' folder>\Templates\Reports\GCCvatPV\Monthly.rdl and the target is the same path
            ' ending in .rdlc.
            Dim fileName As String = appPath & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdl"
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdlc"
            ' AllDialogs shows the system copy dialogs, including the overwrite prompt when the
            ' .rdlc already exists. With DoNothing, cancelling in a dialog raises no exception.
            FileIO.FileSystem.CopyFile(fileName, fibName, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            Dim filePath As String = fileName

            ' The .rdl is removed only after CopyFile returns. If the copy raised an error, the
            ' jump skips this line and the source file stays.
            File.Delete(filePath)
' Shared exit point for the error jump and for normal completion. No recovery happens here.
hell:
        End If
    End Sub

    ''' <summary>
    ''' Same .rdl to .rdlc conversion as the PV handler, but it uses PMTemplCombo and the
    ''' GCCvatProfitMargin folder.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        If PMTemplCombo.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim fileName As String = appPath & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdl"
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdlc"
            ' The copy must finish before the delete below. An error here leaves the .rdl in place
            ' because the delete is then skipped.
            FileIO.FileSystem.CopyFile(fileName, fibName, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            Dim filePath As String = fileName

            File.Delete(filePath)
hell:
        End If
    End Sub

    ''' <summary>
    ''' Same conversion again, for the summary template chosen in SMRtemplatecmb, inside the
    ''' GCCvatSummary folder.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        If SMRtemplatecmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim fileName As String = appPath & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdl"
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdlc"
            ' Copy first and delete second, so an error during the copy leaves the source file on
            ' disk.
            FileIO.FileSystem.CopyFile(fileName, fibName, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

            Dim filePath As String = fileName

            File.Delete(filePath)
hell:
        End If
    End Sub

    ''' <summary>
    ''' Deletes the compiled .rdlc for the selected PV template, confirms, and closes the form.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatPV\" & pvtemplatescmb.Text & ".rdlc"
            Dim filePath As String = fibName
            ' File.Delete raises no error when the file is absent. The success message therefore
            ' only means no error was raised, not that a file existed.
            File.Delete(filePath)
            MsgBox("Successfully Deleted.")
            ' The form closes only when the delete path ran without error. On an error the jump
            ' bypasses both the message and the close.
            Me.Close()
hell:
        End If
    End Sub

    ''' <summary>
    ''' Profit-margin counterpart of the PV delete. It works on the GCCvatProfitMargin folder and
    ''' PMTemplCombo.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        If PMTemplCombo.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatProfitMargin\" & PMTemplCombo.Text & ".rdlc"
            Dim filePath As String = fibName
            ' Only the .rdlc is removed. A .rdl with the same name in that folder is left alone.
            File.Delete(filePath)
            MsgBox("Successfully Deleted.")
            Me.Close()
hell:
        End If
    End Sub

    ''' <summary>
    ''' Summary counterpart of the PV delete. It removes the .rdlc named by SMRtemplatecmb from the
    ''' GCCvatSummary folder.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        If SMRtemplatecmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            On Error GoTo hell
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim fibName As String = appPath & "\Templates\Reports\GCCvatSummary\" & SMRtemplatecmb.Text & ".rdlc"
            Dim filePath As String = fibName
            File.Delete(filePath)
            MsgBox("Successfully Deleted.")
            ' Closing here follows the same rule as the other delete handlers: it is reached only
            ' when no error occurred.
            Me.Close()
hell:
        End If
    End Sub

    ''' <summary>
    ''' Opens TemplateCopyFrm through its default instance and fills its heading and name labels
    ''' first, so the dialog shows them as soon as it appears.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        TemplateCopyFrm.TittleHead.Text = "GCC VAT Payments"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        ' ShowDialog blocks until the copy form closes. Only then does this form close itself.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Profit-margin variant: it passes the PMTemplCombo text and its own heading to the copy
    ''' dialog.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        TemplateCopyFrm.TittleHead.Text = "GCC VAT ProfitMarginScheme"
        TemplateCopyFrm.PrecentName.Text = PMTemplCombo.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Summary variant: it passes SMRtemplatecmb's text to the copy dialog under the GCC VAT
    ''' Summary heading.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        TemplateCopyFrm.TittleHead.Text = "GCC VAT Summary"
        TemplateCopyFrm.PrecentName.Text = SMRtemplatecmb.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Restores MSTmpCombo from the first line of a text file stored in the application folder.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        ' A missing or unreadable file sends control to the label, so the combo keeps its current
        ' text.
        On Error GoTo hell
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim fileName As String = appPath & "\GCCVatDfTR.dll"
        Dim sr1 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)

        Dim aa As String = ""

        ' Only the first line is read. Any later lines in the file are ignored.
        Dim bb As String = sr1.ReadLine

        aa = bb

        ' ReadLine returns Nothing for an empty file, and VB treats Nothing as equal to "". An
        ' empty file therefore leaves the combo unchanged, just like an empty first line.
        If aa <> "" Then
            MSTmpCombo.Text = aa
        End If

        sr1.Close()
hell:
    End Sub

    ''' <summary>
    ''' Same first-line restore as bt1, but it reads its own file and fills pvtemplatescmb.
    ''' </summary>
    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        On Error GoTo hell
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim fileName As String = appPath & "\GCCVatPVdef.dll"
        Dim sr1 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)

        Dim aa As String = ""

        Dim bb As String = sr1.ReadLine

        aa = bb

        ' The combo is updated only when the line has text, so a blank default never clears a
        ' selection the user already made.
        If aa <> "" Then
            pvtemplatescmb.Text = aa
        End If

        sr1.Close()
hell:
    End Sub

    ''' <summary>
    ''' First-line restore for PMTemplCombo, reading its own file from the application folder.
    ''' </summary>
    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        On Error GoTo hell
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim fileName As String = appPath & "\GCCvatPMDef.dll"
        Dim sr1 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)

        Dim aa As String = ""

        Dim bb As String = sr1.ReadLine

        aa = bb

        If aa <> "" Then
            PMTemplCombo.Text = aa
        End If

        sr1.Close()
hell:
    End Sub

    ''' <summary>
    ''' First-line restore for SMRtemplatecmb, reading its own file from the application folder.
    ''' </summary>
    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        On Error GoTo hell
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim fileName As String = appPath & "\GCCvatSummaryDef.dll"
        Dim sr1 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)

        Dim aa As String = ""

        Dim bb As String = sr1.ReadLine

        aa = bb

        If aa <> "" Then
            SMRtemplatecmb.Text = aa
        End If

        sr1.Close()
hell:
    End Sub

    ''' <summary>
    ''' Keeps ProfitMarginCmb visible exactly while the checkbox is ticked. Hiding it does not clear
    ''' its text, and the sales filters below still read that text.
    ''' </summary>
    Private Sub profitmarginchk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profitmarginchk.CheckedChanged
        If profitmarginchk.Checked = True Then
            ProfitMarginCmb.Visible = True
        Else
            ProfitMarginCmb.Visible = False
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Returns to the first tab of TabControl1.
    ''' </summary>
    Private Sub ImportBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBack.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub OutputTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputTax.Click

    End Sub

    ''' <summary>
    ''' Opens the detail view for the tax category in the first cell of
    ''' TaxCategoryHeadDataGridView's current row. The category blocks are separate Ifs, but each
    ''' compares the same cell to a different string, so at most one of them runs per click.
    ''' </summary>
    Private Sub SalesDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesDetailsToolStripMenuItem.Click 'Sales
        ' Standard Rated Sales keeps only transactions with a non-zero tax rate. Val(0) turns into
        ' the text 0, so the clause reads MTaxPer <>'0'.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Standard Rated Sales" Then
            ' A ticked CheckBox6 narrows the rows to the one voucher name chosen in SalesCmbo.
            ' Unticked, it takes every voucher whose type is Sales.
            If CheckBox6.Checked = True Then
                ' Single quotes in the combo texts are doubled so they stay inside the quoted
                ' literals of the filter expression. Both date bounds use the pickers' Text, so
                ' the comparison follows whatever format the pickers display.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Sales'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxPer <>'" & Val(0) & "'"
            End If

            ' Tab index 2 holds the transactions grid and ReportViewer1.
            TabControl1.SelectedIndex = 2

            ' An empty MSTmpCombo means no report template is chosen, so the filtered grid fills
            ' the tab and the viewer is hidden.
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                ' The generated-at text joins the date picker and the time control with a single
                ' space.
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                ' With a template chosen, the viewer fills the tab instead of the grid. The
                ' headings are set before the print handler runs.
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ' Hands the report step to ShoprintBtn_Click, passing this menu click's sender and
                ' arguments.
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' This category matches MTAXCatShortNo exactly and adds no tax-rate condition.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Sales To Registered Tax Payers In Other GCC States" Then
            If CheckBox6.Checked = True Then
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Sales'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Sales To Registered Tax Payers In Other GCC States'"
            End If
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' Reverse-charge sales use the same filter shape: the category name matched exactly, with
        ' no rate test.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Sales Subject To Domestic Reverse Charge Mechanism" Then
            If CheckBox6.Checked = True Then
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Sales'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Sales Subject To Domestic Reverse Charge Mechanism'"
            End If
            TabControl1.SelectedIndex = 2
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' Zero Rated Domestic Sales is filtered from the Standard Rated Sales category, not by its
        ' own name. It keeps rows with a tax rate of 0 whose class is neither the profit-margin
        ' class in ProfitMarginCmb nor EXEMPT.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Zero Rated Domestic Sales" Then
            If CheckBox6.Checked = True Then
                ' Example: with ProfitMarginCmb showing PM, a row in Standard Rated Sales with
                ' class STD and rate 0 passes. Class PM, class EXEMPT or rate 5 are each rejected.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Sales'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Standard Rated Sales'and MTaxClass <>'" & ProfitMarginCmb.Text & "'and MTaxClass <>'EXEMPT'and MTaxPer ='" & Val(0) & "'"
            End If
            TabControl1.SelectedIndex = 2

            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' Exports match their own category name, with no class or rate conditions.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Exports" Then
            If CheckBox6.Checked = True Then
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherName ='" & SalesCmbo.Text.Replace("'", "''") & "'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Exports'"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MVoucherType ='Sales'and MBranch ='" & BranchCmb.Text.Replace("'", "''") & "'and MTAXCatShortNo ='Exports'"
            End If
            TabControl1.SelectedIndex = 2
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' Exempt Sales accepts either category name but requires class EXEMPT and a zero rate.
        ' Because the class must equal EXEMPT, the extra <> ProfitMarginCmb clause only excludes
        ' more rows when that combo also reads EXEMPT.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Exempt Sales" Then
            If CheckBox6.Checked = True Then
                ' Unlike the other blocks, this filter compares MTaxPer with a bare number 0
                ' instead of a quoted value.
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherName = '" & SalesCmbo.Text.Replace("'", "''") & "' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            Else
                TransactionsTBLBindingSource.Filter = "MDate >= '" & DateTimePicker1.Text & "' AND MDate <= '" & DateTimePicker2.Text & "' AND MVoucherType = 'Sales' AND MBranch = '" & BranchCmb.Text.Replace("'", "''") & "' AND (MTAXCatShortNo = 'Standard Rated Sales' OR MTAXCatShortNo = 'Exempt Sales') AND MTaxClass <> '" & ProfitMarginCmb.Text & "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0"
            End If

            TabControl1.SelectedIndex = 2
            If MSTmpCombo.Text = "" Then
                TransactionsTBLDataGridView.Dock = DockStyle.Fill
                TransactionsTBLDataGridView.Visible = True
                ReportViewer1.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True
                TransactionsTBLDataGridView.Visible = False
                TittleLable.Text = TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value
                DateBTWLBL.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                GeneratedATLBL.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                Me.ShoprintBtn_Click(sender, e)
            End If
        End If

        ' Profit Margin Scheme sets no filter here. It only switches to tab 3 and chooses between
        ' ProfitMarginTBLDataGridView and ReportViewer3.
        If TaxCategoryHeadDataGridView.CurrentRow.Cells(0).Value = "Profit Margin Scheme" Then
            TabControl1.SelectedIndex = 3
            ' Here PMTemplCombo, not MSTmpCombo, decides whether the plain grid or the report
            ' viewer is shown.
            If PMTemplCombo.Text = "" Then

                ProfitMarginTBLDataGridView.Dock = DockStyle.Fill
                ProfitMarginTBLDataGridView.Visible = True
                ReportViewer3.Visible = False
                PMTittle.Text = "Profit Margin Scheme"
                PMDateBetween.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                PMGenerateAT.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            Else
                Me.ReportViewer3.Dock = DockStyle.Fill
                ReportViewer3.Visible = True

                ProfitMarginTBLDataGridView.Visible = False

                PMTittle.Text = "Profit Margin Scheme"
                PMDateBetween.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
                PMGenerateAT.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
                ' The report path for this category goes through PMPrintViewBtn_Click rather than
                ' ShoprintBtn_Click.
                Me.PMPrintViewBtn_Click(sender, e)
            End If
        End If
    End Sub


End Class
