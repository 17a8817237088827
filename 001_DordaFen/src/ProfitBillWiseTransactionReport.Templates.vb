' Manages the report templates for this form and switches the filter controls when the report
' condition changes. Each template is a file in the Templates\Reports\SaleProfitBill folder under
' the application directory, named by the text in pvtemplatescmb. Redesign and Refresh move a
' template between .rdlc and .rdl by copying it and then deleting the source. Redesign opens the
' .rdl for editing, and Refresh turns it back into .rdlc afterwards. Import and Copy hand the work
' to other forms and close this one. Data for the condition lookups is loaded with the connection
' string held in Form1.DTConText.
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class ProfitBillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While the designer has the file open, the template exists only as .rdl, so it cannot be
    ''' picked as a .rdlc until it is converted back here or by Refresh.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Dim sourceFilePath As String = My.Application.Info.DirectoryPath
            Dim SourceFileName = sourceFilePath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdlc"
            Dim DestinationFileName = sourceFilePath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdl"
            ' AllDialogs shows the standard Windows copy and overwrite dialogs. With DoNothing,
            ' cancelling one of them raises no exception.
            FileIO.FileSystem.CopyFile(SourceFileName, DestinationFileName,
           Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim FileToDelete1 As String = SourceFileName
            File.Delete(FileToDelete1)

            Dim Processfile1 As String = DestinationFileName
            ' Process.Start opens the .rdl with whatever program the shell associates with that
            ' extension. It returns at once and does not wait for the editor to close.
            Process.Start(Processfile1)


            ' The message box is modal, so the copy back to .rdlc below runs when the user
            ' dismisses it, whether or not the editor has been closed.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")


            If pvtemplatescmb.Text = "" Then
                MsgBox("Please Select A Template")
            Else
                Try

                    Dim sourceFilePath2 As String = My.Application.Info.DirectoryPath
                    Dim SourceFileName2 = sourceFilePath2 & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdl"
                    Dim DestinationFileName2 = sourceFilePath2 & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdlc"

                    ' This reverses the earlier step, copying .rdl to .rdlc and then deleting the
                    ' .rdl. If anything throws, the .rdl is left in place for Refresh to convert
                    ' later.
                    FileIO.FileSystem.CopyFile(SourceFileName2, DestinationFileName2,
                    Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    Dim FileToDelete As String = SourceFileName2
                    File.Delete(FileToDelete)

                Catch
                    ' Any failure ends the handler with no message to the user.
                    GoTo x
                End Try
            End If
x:

        End If
    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' The import form opens as an MDI child of MdiMainFrm and is told which template group it
        ' serves. This form then closes, so it must be reopened to see imported templates.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Sales Profit Bill Wise Templates"
        Me.Close()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' The header and current template name are set before ShowDialog so the copy form has them
        ' when it opens. ShowDialog blocks until that form closes, and only then does this form
        ' close.
        TemplateCopyFrm.TittleHead.Text = "Sales Profit Bill Wise Templates"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' No empty check is made here. With no selection, the path becomes just ".rdlc" in the folder.
    ''' File.Delete raises no error when the file is absent, so the success message shows either
    ''' way.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        Try
            Dim sourceFilePath As String = My.Application.Info.DirectoryPath
            Dim SourceFileName = sourceFilePath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdlc"

            Dim FileToDelete As String = SourceFileName
            File.Delete(FileToDelete)
            MsgBox("Successfully Deleted.")
            Me.Close()

        Catch
            GoTo x
        End Try
x:
    End Sub

    ''' <summary>
    ''' This completes a redesign by turning the edited .rdl back into the .rdlc the report reads.
    ''' If no .rdl exists, CopyFile throws and the handler exits silently.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
        Else
            Try

                Dim sourceFilePath As String = My.Application.Info.DirectoryPath
                Dim SourceFileName = sourceFilePath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdl"
                Dim DestinationFileName = sourceFilePath & "\Templates\Reports\SaleProfitBill\" & pvtemplatescmb.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(SourceFileName, DestinationFileName,
                Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                Dim FileToDelete As String = SourceFileName
                File.Delete(FileToDelete)
            Catch
                GoTo x
            End Try
        End If
x:

    End Sub

    ''' <summary>
    ''' Each branch compares against a different caption, so at most one runs. Every branch sets the
    ''' visibility of all the filter controls, which hides whatever the previous choice showed.
    ''' Button3 appears for the single-filter conditions, and Panel11 holds the consolidated
    ''' filters.
    ''' </summary>
    Private Sub ConditionCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConditionCmb.SelectedIndexChanged
        If ConditionCmb.Text = "Default Report" Then
            ContTitHead.Visible = False
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            Button3.Visible = True
            Panel11.Visible = False

        End If
        If ConditionCmb.Text = "By Mode Of Payment" Then
            ContTitHead.Text = "MOP"
            ContTitHead.Visible = True
            MOPCmb.Visible = True
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            Panel11.Visible = False
        End If


        If ConditionCmb.Text = "By Party" Then

            ' The adapter's connection string is reset from Form1.DTConText before each Fill, so
            ' the lookup reads from the database currently selected there.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)


            ' Purchase-side voucher types list suppliers and sales-side types list customers. For
            ' example, "Quotation" sets the Customer filter and the caption "Customer". A voucher
            ' type in neither list leaves the previous filter and caption unchanged.
            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                ContTitHead.Text = "Supplier"
            End If
            If VoucherCmb.Text = "Sales" Or VoucherCmb.Text = "Job Card" Or VoucherCmb.Text = "Sales Return" Or VoucherCmb.Text = "Delivery Note" Or VoucherCmb.Text = "Sales Order" Or VoucherCmb.Text = "Quotation" Or VoucherCmb.Text = "Cash Memo" Or VoucherCmb.Text = "Service Register" Or VoucherCmb.Text = "POS" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                ContTitHead.Text = "Customer"
            End If

            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = True
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            Panel11.Visible = False
        End If


        If ConditionCmb.Text = "By Employee" Then
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' Employees come from the same LedgerHeadTbl, narrowed by ledger type through the
            ' shared LedgerHeadTblBindingSource.
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"

            ContTitHead.Text = "Employee"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = True
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            Panel11.Visible = False
        End If


        ' The user list is loaded unfiltered from UserAcc2.
        If ConditionCmb.Text = "By User" Then
            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
            ContTitHead.Text = "User"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = True
            StatusCmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            Panel11.Visible = False
        End If

        ' This branch loads no data, only showing the status combo.
        If ConditionCmb.Text = "By Voucher Status" Then
            ContTitHead.Text = "Status"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = True
            ContTitHead.Visible = True
            Button3.Visible = True
            Panel11.Visible = False
        End If

        ' The party filter goes on LedgerHeadTblBindingSource and the employee filter on
        ' LedgerHeadTblBindingSource1. These are two views over one filled table, so party and
        ' employee lists can be narrowed independently.
        If ConditionCmb.Text = "Consolidated Filters" Then


            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)


            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                ContTitHead.Text = "Supplier"
            End If
            If VoucherCmb.Text = "Sales" Or VoucherCmb.Text = "Job Card" Or VoucherCmb.Text = "Sales Return" Or VoucherCmb.Text = "Delivery Note" Or VoucherCmb.Text = "Sales Order" Or VoucherCmb.Text = "Quotation" Or VoucherCmb.Text = "Cash Memo" Or VoucherCmb.Text = "Service Register" Or VoucherCmb.Text = "POS" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                ContTitHead.Text = "Customer"


            End If


            ' The same table is filled a second time before the employee filter is applied.
            ' ItemHeadTbl is loaded only for this consolidated condition.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"

            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)

            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)


            ' The caption is hidden, and so is Button3, because the consolidated panel replaces
            ' the single-filter controls.
            ContTitHead.Text = ""
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ContTitHead.Visible = False
            Button3.Visible = False
            Panel11.Visible = True

            ' Clearing these combos stops selections from an earlier consolidated run from
            ' carrying into the new one.
            PartyCmb.Text = ""
            ComboBox5.Text = ""
            ComboBox3.Text = ""
            StatusCombo.Text = ""
            EmployeeConsoleCmb.Text = ""
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint_1(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
