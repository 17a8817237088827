' Previews, edits and manages the report templates of the item-wise transaction report, and
' switches which filter selectors the form shows. Previewing writes the chosen template name into
' a one-line file beside the executable, then points ReportViewer1 at the matching .rdlc under
' Templates\Reports\MainItem and swaps the grid for the viewer. The close button undoes that swap
' before it closes the form. The template menu items copy, rename between .rdlc and .rdl, open,
' import or delete files in that folder, keyed by pvtemplatescmb.Text. The condition combo sets
' the visibility of every selector and refills lookup tables, using the connection string held in
' Form1.DTConText.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    Private Sub TransactionsTBLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub pvtemplatepreviewbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pvtemplatepreviewbtn.Click
        ' An empty combo text means no template was chosen, so only the message is shown;
        ' otherwise the report path would end in a bare ".rdlc" with no file name.
        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim Path As String = My.Application.Info.DirectoryPath
            Dim myfile As String = Path & "\" & "TransactionItmRpt.dll"
            Dim destinationFilePath As String = myfile
            ' The file is deleted first because OpenTextFileWriter below opens it in append mode;
            ' without the delete, each preview would add another line instead of leaving only the
            ' current template name.
            If File.Exists(destinationFilePath) Then
                File.Delete(destinationFilePath)
            End If
            ' OpenTextFileWriter creates the file if it is missing, and Close flushes the single
            ' line to disk before the viewer is set up.
            Dim LoadDataToFile As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(myfile, True)
            LoadDataToFile.WriteLine(pvtemplatescmb.Text)
            LoadDataToFile.Close()
            ' The grid is hidden and the viewer fills the form; CloseBtn_Click reads
            ' ReportViewer1.Visible to tell which of these two states the form is in.
            TransactionsTBLDataGridView.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.Dock = DockStyle.Fill
            ' For a template named Summary, this builds the application folder followed by
            ' \Templates\Reports\MainItem\Summary.rdlc; RefreshReport then renders that local
            ' report definition.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdlc"
            ReportViewer1.RefreshReport()

        End If

    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click

        ' Closing takes two steps: when the viewer is showing, the first click restores the grid
        ' and its panels, and only a click with the grid showing closes the form.
        If ReportViewer1.Visible = True Then
            TransactionsTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionsTBLDataGridView.Dock = DockStyle.Fill
            Panel3.Visible = False
            Panel9.Visible = True
            Panel12.Visible = True
        Else
            Me.Close()
            ' ClearAllPools empties every SqlClient connection pool in the process, not only the
            ' ones this form used.
            Data.SqlClient.SqlConnection.ClearAllPools()
        End If

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pttempsettlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked

        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x, y)
        ' expects, so the menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ReDesignTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        ' The same empty-name guard as preview, because every path below is built from the
        ' template name.
        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim pbb As String = My.Application.Info.DirectoryPath
            Dim p1 As String = pbb & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdlc"
            Dim wrtf As String = pbb & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdl"

            ' The .rdlc is copied to a .rdl of the same name and then deleted, which in effect
            ' renames it. AllDialogs shows the Windows copy and overwrite dialogs, and
            ' UICancelOption.DoNothing means a user cancel raises no exception.
            FileIO.FileSystem.CopyFile(p1, wrtf, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim fwf1 As String = p1
            ' From here until the .rdl is copied back, there is no .rdlc for this template, so
            ' preview cannot load it.
            File.Delete(fwf1)

            Dim ts1 As String = wrtf
            ' Process.Start on a document path opens it with the application associated with the
            ' .rdl extension and returns without waiting for that application to exit.
            Process.Start(ts1)

            MsgForm.MsgLabel.Text = "After finish editing, " & "    1) Select one of another template and click to show. " & "     2) Select new designed template and click to show."
            MsgForm.Show()
            MsgForm.TopMost = True

            If pvtemplatescmb.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Select A Template"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else

                ' With On Error GoTo L0, any runtime error in the copy back or the delete jumps to
                ' L0 and is not reported, which leaves whichever of the two files exists at that
                ' moment.
                On Error GoTo L0
                Dim pbb1 As String = My.Application.Info.DirectoryPath
                Dim wrtf1 As String = pbb1 & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdl"
                Dim p11 As String = pbb1 & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdlc"

                ' The .rdl is copied back to .rdlc and then removed, which restores the file name
                ' that the preview and delete handlers build.
                FileIO.FileSystem.CopyFile(wrtf1, p11, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Dim fwf As String = wrtf1
                File.Delete(fwf)
L0:
            End If
        End If

    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' The import form is shown as an MDI child of MdiMainFrm and receives its linkhead text
        ' after Show; this form then closes and is not kept open behind it.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "TransactionReportItem"
        Me.Close()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        ' The title and the current template name are handed over through TemplateCopyFrm's
        ' controls before it is shown. An empty template name is passed on unchanged, since no
        ' guard runs here.
        TemplateCopyFrm.TittleHead.Text = "Copy Transactions Item Wise Report Templates"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        TemplateCopyFrm.Show()
        TemplateCopyFrm.TopMost = True
        Me.Close()
    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteTemplateToolStripMenuItem.Click

        ' Any error from the delete jumps to L0, which skips both the success message and closing
        ' the form. File.Delete raises no error for a file that does not exist, so a name with no
        ' matching .rdlc still reports success.
        On Error GoTo L0
        Dim pbb As String = My.Application.Info.DirectoryPath
        ' Only the .rdlc is removed; a .rdl left by a redesign of the same template is not
        ' touched.
        Dim wrtf As String = pbb & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdlc"
        Dim fwf As String = wrtf

        File.Delete(fwf)
        MsgForm.MsgLabel.Text = "Successfully Deleted."
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()
L0:

    End Sub

    ''' <summary>
    ''' This is the reverse of the redesign rename: a .rdl for the selected template is turned back
    ''' into the .rdlc that preview loads.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTemplateToolStripMenuItem.Click

        If pvtemplatescmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Template"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else

            ' If no .rdl exists, for example because the template was never redesigned or was
            ' already restored, CopyFile raises an error. On Error then jumps to L0, and both
            ' files stay as they were.
            On Error GoTo L0
            Dim pbb As String = My.Application.Info.DirectoryPath
            Dim wrtf As String = pbb & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdl"
            Dim p1 As String = pbb & "\Templates\Reports\MainItem\" & pvtemplatescmb.Text & ".rdlc"

            ' The copy overwrites no existing .rdlc silently: CopyFile without an overwrite flag,
            ' run with AllDialogs, lets Windows ask the user when the target is already present.
            FileIO.FileSystem.CopyFile(wrtf, p1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            Dim fwf As String = wrtf
            File.Delete(fwf)
L0:
        End If

    End Sub

    Private Sub FillByMVoucherNameDateRangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMVoucherNameDateRangeToolStripButton.Click
        Try
            ' The three tool-strip texts are passed as typed into the adapter's parameterised
            ' query. A failure, such as a date text the query cannot use, is caught and only its
            ' message is shown.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MDateToolStripTextBox1.Text, MDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The conditions are separate If blocks, each compared with the exact combo text, so a text
    ''' that matches none of them changes nothing. Each block sets every selector's visibility
    ''' itself, so the result does not depend on which condition was chosen before.
    ''' </summary>
    Private Sub ConditionCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConditionCmb.SelectedIndexChanged
        ' Pricelist, Section, Mode Of Payment, Voucher Status, Mode Of Item and Default Report
        ' load no lookup table here; their combos keep whatever data they already hold.
        If ConditionCmb.Text = "By Pricelist" Then

            ContTitHead.Text = "Pricelist"
            PriceListCmb.Visible = True
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            Button3.Visible = True
            SectionCmb.Visible = True
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Section" Then

            ContTitHead.Text = "Section"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            Button3.Visible = True
            SectionCmb.Visible = True
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        ' Default Report hides the caption and every selector but keeps Button3, so the report can
        ' run with no condition value.
        If ConditionCmb.Text = "Default Report" Then
            ContTitHead.Visible = False
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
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
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Party" Then
            ' The adapter's connection string is set before every Fill so that the query runs
            ' against the database whose connection text Form1.DTConText holds.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' Purchase-side vouchers limit the party list to suppliers; for example, VoucherCmb
            ' "Purchase Order" gives the filter LedLedgerType = 'Supplier' and the caption
            ' "Supplier".
            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then
                Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                ContTitHead.Text = "Supplier"
            End If
            ' Sales-side vouchers such as "POS" or "Job Card" set the Customer filter. A voucher
            ' in neither list, or an empty one, leaves the earlier filter and caption in place.
            If VoucherCmb.Text = "Sales" Or VoucherCmb.Text = "Job Card" Or VoucherCmb.Text = "Sales Return" Or VoucherCmb.Text = "Delivery Note" Or VoucherCmb.Text = "Sales Order" Or VoucherCmb.Text = "Quotation" Or VoucherCmb.Text = "Cash Memo" Or VoucherCmb.Text = "Service Register" Or VoucherCmb.Text = "POS" Then
                Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                ContTitHead.Text = "Customer"
            End If
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = True
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Employee" Then
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' By Party and By Employee share LedgerHeadTblBindingSource, so this Employee filter
            ' replaces any Supplier or Customer filter set earlier, and switching back to By Party
            ' sets it again.
            Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
            ContTitHead.Text = "Employee"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = True
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By User" Then
            ' User lookups come from the UserAcc2 table rather than the ledger table, so only that
            ' adapter is refilled for this condition.
            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
            ContTitHead.Text = "User"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = True
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Voucher Status" Then
            ContTitHead.Text = "Status"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = True
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Item" Then
            ' By Item is the only condition that shows two controls, ItemCombo and itemselection1,
            ' under the "Item Code" caption.
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
            ContTitHead.Text = "Item Code"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = True
            itemselection1.Visible = True
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Category" Then
            ' The Category, Manufacturer and Tax Class branches each refill only their own table
            ' before showing the single combo bound to it.
            CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
            ContTitHead.Text = "Category"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = True
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Manufacturer" Then
            ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
            ContTitHead.Text = "Manufacturer"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = True
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Tax Class" Then
            TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
            ContTitHead.Text = "Tax Class"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = True
            Modeofitemcmb.Visible = False
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        If ConditionCmb.Text = "By Mode Of Item" Then
            ContTitHead.Text = "Mode Of Item"
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = True
            ContTitHead.Visible = True
            Button3.Visible = True
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            Panel11.Visible = False
        End If
        ' Consolidated Filters loads every lookup table at once, because the combos in Panel11 can
        ' all be used together rather than one at a time.
        If ConditionCmb.Text = "Consolidated Filters" Then
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' The party filter follows the same voucher-type rule as By Party; a voucher that is
            ' in neither list keeps the previous filter on LedgerHeadTblBindingSource.
            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then
                Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                ContTitHead.Text = "Supplier"
            End If
            If VoucherCmb.Text = "Sales" Or VoucherCmb.Text = "Job Card" Or VoucherCmb.Text = "Sales Return" Or VoucherCmb.Text = "Delivery Note" Or VoucherCmb.Text = "Sales Order" Or VoucherCmb.Text = "Quotation" Or VoucherCmb.Text = "Cash Memo" Or VoucherCmb.Text = "Service Register" Or VoucherCmb.Text = "POS" Then
                Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                ContTitHead.Text = "Customer"
            End If
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            ' The Employee filter goes on LedgerHeadTblBindingSource1, a second binding source
            ' over the same LedgerHeadTbl, so the party list and the employee list can show
            ' different ledger types at the same time.
            Me.LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"
            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
            CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
            ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
            TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
            ContTitHead.Text = ""
            ContTitHead.Visible = True
            MOPCmb.Visible = False
            PartyCombo.Visible = False
            EmployeeCmb.Visible = False
            UserCmb.Visible = False
            StatusCmb.Visible = False
            ItemCombo.Visible = False
            itemselection1.Visible = False
            CategoryCmb.Visible = False
            ManufactCmb.Visible = False
            TaxClassCmb.Visible = False
            Modeofitemcmb.Visible = False
            SectionCmb.Visible = False
            PriceListCmb.Visible = False
            ' The single-condition caption and Button3 are hidden, and Panel11 with its own
            ' controls takes their place.
            ContTitHead.Visible = False
            Button3.Visible = False
            Panel11.Visible = True
            ' The consolidated combos are cleared each time this condition is chosen, so no value
            ' left from an earlier consolidated search carries into the new one.
            PartyCmb.Text = ""
            ComboBox5.Text = ""
            ComboBox3.Text = ""
            StatusCombo.Text = ""
            ComboBox2.Text = ""
            CategoryCombo.Text = ""
            TaxClassCombo.Text = ""
            EmployeeConsoleCmb.Text = ""
            priselistcmb2.Text = ""
            Secton2cmb.Text = ""

        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
