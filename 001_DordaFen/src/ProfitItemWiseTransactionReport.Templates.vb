' Manages report templates for the sales profit item-wise report, and the filter pickers that
' drive its data. The preview handler swaps the transactions grid for a ReportViewer loaded with
' the chosen .rdlc file, and the close handler swaps back before it will close the form. The
' template menu edits files under Templates\Reports\SalesProfitItem by renaming a template between
' .rdlc and .rdl. The redesign path renames it to .rdl while it is edited and restores it
' afterwards; the refresh path does only the restore. The condition combo shows one filter picker
' at a time and reloads its lookup table through Form1.DTConText.Text.
Imports System.Data.SqlClient
Partial Public Class ProfitItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    Private Sub pvtemplatepreviewbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pvtemplatepreviewbtn.Click

        ' An empty template name would build a path to a file named only ".rdlc", so the user is
        ' stopped here first.
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please select a template")
        Else
            Dim vPath As String = My.Application.Info.DirectoryPath
            Dim vNamefile As String = vPath & "\SalesProfitItmRpt.dll"

            ' OpenTextFileWriter is opened in append mode below, so deleting the old file first
            ' makes the file hold only the current template name.
            If System.IO.File.Exists(vNamefile) Then
                System.IO.File.Delete(vNamefile)
            End If

            Dim swspr As System.IO.StreamWriter
            ' The file has a .dll extension but is written as plain text holding one line, the
            ' selected template name.
            swspr = My.Computer.FileSystem.OpenTextFileWriter(vNamefile, True)
            swspr.WriteLine(pvtemplatescmb.Text)
            swspr.Close()

            ' The grid and the viewer share the form area, so the grid is hidden before the viewer
            ' is docked to fill it.
            TransactionsTBLDataGridView.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.Dock = DockStyle.Fill
            ' The template name maps straight to a file name: selecting "Standard" loads <app
            ' folder>\Templates\Reports\SalesProfitItem\Standard.rdlc.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdlc"
            ReportViewer1.RefreshReport()
        End If


    End Sub

    ''' <summary>
    ''' Works in two stages: while a report is shown, the first click only returns to the grid view;
    ''' a second click closes the form.
    ''' </summary>
    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        If ReportViewer1.Visible = True Then
            TransactionsTBLDataGridView.Visible = True
            ReportViewer1.Visible = False
            TransactionsTBLDataGridView.Dock = DockStyle.Fill
            Panel9.Visible() = True
            Panel12.Visible() = True

            ' Panel3 is hidden when returning to the grid, while Panel9 and Panel12 are shown
            ' again.
            Panel3.Visible() = False
        Else

            Close()

            ' ClearAllPools empties the SqlClient connection pools after the form closes, so
            ' pooled connections opened by this form's adapters are released.
            SqlConnection.ClearAllPools()
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub pvtemplagridbtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Minimizes the form instead of closing it, so its filters and loaded data stay in place.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pttempsettlink_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles pttempsettlink.LinkClicked
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x, y)
        ' expects, so the template menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Renames the template from .rdlc to .rdl so it can be edited, and opens it. After the user
    ''' dismisses the message box, it renames it back to .rdlc.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If pvtemplatescmb.Text = "" Then

            MsgBox("Please Select A Template")

        Else

            Dim vPath As String = My.Application.Info.DirectoryPath

            Dim vDestinationname As String = vPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdlc"

            Dim vDestinationspr As String = vPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdl"

            ' With AllDialogs the shell shows its progress and overwrite dialogs;
            ' UICancelOption.DoNothing means that cancelling returns quietly instead of throwing.
            FileIO.FileSystem.CopyFile(vDestinationname, vDestinationspr,
            Microsoft.VisualBasic.FileIO.UIOption.AllDialogs,
            Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim vDeletename As String = vDestinationname
            ' Only the .rdl copy remains after this, so the template is missing from the .rdlc
            ' folder until the restore step below runs.
            System.IO.File.Delete(vDeletename)

            Dim vSprLaunch As String = vDestinationspr
            Dim prss As New Process
            ' Process.Start with a file path opens the .rdl in whatever program is associated with
            ' that extension. The handler does not wait for that program to exit.
            prss = Process.Start(vSprLaunch)

            ' The message box is modal and blocks until it is dismissed. Edits must be saved in
            ' the designer before clicking OK, because the restore below runs immediately
            ' afterwards.
            MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")

            If pvtemplatescmb.Text = "" Then

                MsgBox("Please Select A Template")

            Else

                ' From here on, any runtime error, such as a missing .rdl file, jumps to l1 and
                ' ends the handler with no message. The .rdl file is then left in place and no
                ' .rdlc is created.
                On Error GoTo l1
                Dim vPath2 As String = My.Application.Info.DirectoryPath

                Dim vSourcespr As String = vPath2 & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdl"

                Dim vDestinationrdlc As String = vPath2 & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdlc"

                ' Copies the edited .rdl back to the .rdlc name the preview handler loads, for
                ' example Standard.rdl becomes Standard.rdlc.
                FileIO.FileSystem.CopyFile(vSourcespr, vDestinationrdlc,
                Microsoft.VisualBasic.FileIO.UIOption.AllDialogs,
                Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                Dim vDeletespr As String = vSourcespr
                System.IO.File.Delete(vDeletespr)

l1:

            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the import form as an MDI child of MdiMainFrm, sets its heading so it knows which
    ''' template set it is importing into, and then closes this form.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "Sales Profit Item Wise Templates"
        Close()
    End Sub

    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Sales Profit Item Wise Templates"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        ' ShowDialog is modal, so this form closes only after the copy dialog has been dismissed.
        TemplateCopyFrm.ShowDialog()
        Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected .rdlc without first checking for an empty selection. Any runtime error
    ''' jumps to l1, which skips both the success message and the Close call.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        On Error GoTo l1
        Dim vPath As String = My.Application.Info.DirectoryPath
        Dim vNamerdlc As String = vPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdlc"
        Dim vDeletename As String = vNamerdlc
        ' File.Delete does not throw when the target file is absent, so the success message and
        ' Close also run when no such file existed.
        System.IO.File.Delete(vDeletename)
        MsgBox("Successfully Deleted.")
        Close()
l1:
    End Sub

    ''' <summary>
    ''' Runs only the restore half of the redesign handler: the .rdl is copied back to .rdlc and
    ''' then removed. This is for when the template was left in its .rdl form.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click


        If pvtemplatescmb.Text = "" Then

            MsgBox("Please Select A Template")

        Else

            ' When no .rdl exists for the selected name, CopyFile throws, and the handler jumps to
            ' l1 and ends silently without changing any file.
            On Error GoTo l1
            Dim vPath As String = My.Application.Info.DirectoryPath

            Dim vSourcespr As String = vPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdl"

            Dim vDestinationname As String = vPath & "\Templates\Reports\SalesProfitItem\" & pvtemplatescmb.Text & ".rdlc"


            FileIO.FileSystem.CopyFile(vSourcespr, vDestinationname,
            Microsoft.VisualBasic.FileIO.UIOption.AllDialogs,
            Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim vDeletespr As String = vSourcespr
            System.IO.File.Delete(vDeletespr)

l1:

        End If
    End Sub

    ''' <summary>
    ''' Fills TransactionsTBL with the voucher name and two date strings, passing the three tool
    ''' strip texts as typed. Any failure, such as a date the query cannot accept, is shown as a
    ''' message, and the table keeps its previous rows.
    ''' </summary>
    Private Sub FillByMVoucherNameDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameDateRangeToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MDateToolStripTextBox1.Text, MDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each condition is a separate If block, and each block sets the visibility of the whole set
    ''' of pickers, so only the pickers for the current condition stay shown. A condition text that
    ''' matches no block leaves the layout unchanged.
    ''' </summary>
    Private Sub ConditionCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConditionCmb.SelectedIndexChanged

        ' The price list branch leaves SectionCmb visible as well as PriceListCmb, and it does not
        ' reload any lookup table.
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

        ' The default report needs no extra value, so every picker and the heading are hidden
        ' while Button3 stays available.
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

            ' The connection string is copied from Form1 before each Fill, so the lookup reads the
            ' same database the main form currently points at.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

            ' Purchase-side voucher types narrow the ledger list to suppliers; for example,
            ' "Receipt Note" sets the filter to LedLedgerType = 'Supplier'.
            If VoucherCmb.Text = "Purchase" Or VoucherCmb.Text = "Receipt Note" Or VoucherCmb.Text = "Purchase Return" Or VoucherCmb.Text = "Purchase Order" Or VoucherCmb.Text = "Local Purchase" Then

                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"

                ContTitHead.Text = "Supplier"

            End If

            ' Sales-side voucher types narrow the list to customers. A voucher type in neither
            ' list keeps the filter and heading from the previous selection.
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
            ' Employees come from the same ledger table as parties and are told apart only by the
            ' LedLedgerType filter on the binding source.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"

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
            ' User accounts come from their own table, UserAcc2, rather than from the ledger
            ' table.
            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)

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

        ' The item condition shows two controls together, the item combo and itemselection1, while
        ' every other condition hides itemselection1.
        If ConditionCmb.Text = "By Item" Then

            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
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

            CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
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
            ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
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
            TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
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

        ' Consolidated mode loads every lookup table at once and shows Panel11, which holds its
        ' own set of combos, in place of the single pickers.
        If ConditionCmb.Text = "Consolidated Filters" Then

            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

            ' The party list uses LedgerHeadTblBindingSource with the same supplier or customer
            ' rule as "By Party". Employees are filtered on the second binding source, so the two
            ' lists can be shown side by side.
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

            LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"

            UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)

            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

            CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

            ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)

            TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)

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
            ContTitHead.Visible = False
            ' Button3 is hidden only in this mode, so the consolidated panel is the only way to
            ' choose filter values here.
            Button3.Visible = False
            Panel11.Visible = True

            ' The consolidated combos are cleared each time this mode is chosen, so values chosen
            ' earlier do not carry into a new filter.
            PartyCmb.Text = ""
            ComboBox5.Text = ""
            ComboBox3.Text = ""
            StatusCombo.Text = ""
            ComboBox2.Text = ""
            CategoryCombo.Text = ""
            TaxClassCombo.Text = ""
            EmployeeConsoleCmb.Text = ""
            Secton2cmb.Text = ""
            priselistcmb2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Wired to the panel's Paint event but does no drawing, so the panel paints with its default
    ''' behaviour.
    ''' </summary>
    Private Sub TableLayoutPanel1_Paint_1(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
