' Handles the template menu and the filter-condition selector of the bill-wise transaction report
' form. Each template action builds its path from the application folder,
' Templates\Reports\MainBill and the name shown in pvtemplatescmb. Redesign renames the chosen
' .rdlc to .rdl, opens it with the program associated with that extension, then renames it back;
' Refresh does only the .rdl-to-.rdlc step. Import and Copy hand the work to other forms and close
' this one. The condition combo switches which filter controls are visible and reloads their
' tables through the connection string held in Form1.DTConText.
Imports Microsoft.Reporting.WinForms

Partial Public Class BillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        ' An empty name would produce a path of just ".rdlc" in the template folder, so the action
        ' stops here with a prompt.
        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Dim apppath As String = My.Application.Info.DirectoryPath
        ' The same base name gives both paths, e.g. template "A4" gives MainBill\A4.rdlc and
        ' MainBill\A4.rdl.
        Dim templatePath As String = apppath + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"
        Dim CopyTemplatePath As String = apppath + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdl"

        ' The .rdlc is copied to .rdl and then deleted, which amounts to a rename. Copy dialogs
        ' are shown, and a user cancel returns without raising an exception. No error handler is
        ' active yet, so a failure here or in Process.Start propagates to the caller.
        FileIO.FileSystem.CopyFile(templatePath, CopyTemplatePath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim DeleteTemplate As String = templatePath
        System.IO.File.Delete(DeleteTemplate)

        Dim StartDesign As String = CopyTemplatePath
        ' The .rdl is opened through the shell's file association. Process.Start returns without
        ' waiting for that program to exit, so the steps below run straight after launch.
        Process.Start(StartDesign)


        ' The message asks the user to reselect and show the template so that the report reloads
        ' the edited file.
        MsgForm.MsgLabel.Text = "After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show."
        MsgForm.Show()
        MsgForm.TopMost = True


        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' From here on, any runtime error jumps to ErrHand, which does nothing, so a failed copy
        ' or delete ends the method without a message.
        On Error GoTo ErrHand
        Dim apppath7 As String = My.Application.Info.DirectoryPath
        Dim CopyTemplatePath7 As String = apppath7 + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdl"
        Dim templatePath7 As String = apppath7 + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"

        ' This reverses the earlier rename (.rdl back to .rdlc), which leaves the template under
        ' the name the report loads.
        FileIO.FileSystem.CopyFile(CopyTemplatePath7, templatePath7, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim DeleteTemplate7 As String = CopyTemplatePath7
        System.IO.File.Delete(DeleteTemplate7)

ErrHand:

    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click

        ' The import form becomes a child of the main MDI window, its heading names this report's
        ' template group, and this form then closes.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Transactions Bill Wise Report Templates"
        Me.Close()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' The currently selected template name is passed as the source for the copy form, and that
        ' form is kept on top after this one closes.
        TemplateCopyFrm.TittleHead.Text = "Transactions Bill Wise Report Templates"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        ' No empty-name check is made here. File.Delete does not raise an error for a file that is
        ' absent, so the success message appears whenever the path is valid. Other errors skip the
        ' message and leave the form open.
        On Error GoTo ErrHand
        Dim apppath As String = My.Application.Info.DirectoryPath
        Dim templatePath As String = apppath + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"

        Dim DeleteTemplate As String = templatePath
        System.IO.File.Delete(DeleteTemplate)
        MsgForm.MsgLabel.Text = "Successfully Deleted."
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()
ErrHand:

    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        ' Refresh only completes the second half of Redesign: it turns the .rdl back into .rdlc
        ' for the selected name.
        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        On Error GoTo ErrHand
        Dim apppath As String = My.Application.Info.DirectoryPath
        Dim CopyTemplatePath As String = apppath + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdl"
        Dim templatePath As String = apppath + "\" + "Templates\Reports\MainBill\" + pvtemplatescmb.Text + ".rdlc"

        ' If there is no .rdl for this name, CopyFile raises an error, control jumps to ErrHand,
        ' and the .rdlc is left untouched.
        FileIO.FileSystem.CopyFile(CopyTemplatePath, templatePath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        Dim DeleteTemplate As String = CopyTemplatePath
        System.IO.File.Delete(DeleteTemplate)

ErrHand:

    End Sub

    ''' <summary>
    ''' Each block tests a distinct text, so at most one runs, and unrecognised text changes
    ''' nothing. Each block shows only its own selector and Button3, and hides Panel11, except
    ''' Consolidated Filters, which does the reverse.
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
            ' The ledger table is refilled on every selection so that the party list reflects the
            ' database at that moment.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

            ' The voucher type decides which ledger type is listed, e.g. "Sales" gives Customer
            ' and "Purchase" gives Supplier. If the voucher type is in neither list, the filter
            ' and heading keep whatever values they had before.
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
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' Employees are drawn from the same ledger table and binding source as parties, so
            ' this filter replaces any Supplier or Customer filter set earlier.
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

        If ConditionCmb.Text = "By User" Then
            ' Users come from their own table (UserAcc2), so no ledger filter is involved.
            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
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

        If ConditionCmb.Text = "By Voucher Status" Then
            ' No table is loaded for this condition, so StatusCmb uses whatever items it already
            ' has.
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

        If ConditionCmb.Text = "Consolidated Filters" Then
            ' Consolidated mode loads every source at once: parties on LedgerHeadTblBindingSource
            ' and employees on LedgerHeadTblBindingSource1. Keeping two binding sources lets both
            ' filters stay in force together.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                ContTitHead.Text = "Supplier"
            End If
            If VoucherCmb.Text = "Sales" Or VoucherCmb.Text = "Job Card" Or VoucherCmb.Text = "Sales Return" Or VoucherCmb.Text = "Delivery Note" Or VoucherCmb.Text = "Sales Order" Or VoucherCmb.Text = "Quotation" Or VoucherCmb.Text = "Cash Memo" Or VoucherCmb.Text = "Service Register" Or VoucherCmb.Text = "POS" Then
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                ContTitHead.Text = "Customer"
            End If

            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' The second binding source holds the employee filter, so the party filter set just
            ' above stays in place.
            LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"

            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)

            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Items are loaded only in this mode, for the item selector inside Panel11.
            ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
            ContTitHead.Text = ""
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ' The single-filter heading and Button3 are hidden, and Panel11 is shown in their
            ' place.
            ContTitHead.Visible = False
            Button3.Visible = False
            Panel11.Visible = True
            ' The consolidated selectors are cleared so that no value from an earlier selection
            ' carries into a new filter.
            PartyCmb.Text = ""
            ComboBox5.Text = ""
            ComboBox3.Text = ""
            StatusCombo.Text = ""
            EmployeeConsoleCmb.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This paint handler is empty, so the panel draws with default behaviour only.
    ''' </summary>
    Private Sub TableLayoutPanel1_Paint_1(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
