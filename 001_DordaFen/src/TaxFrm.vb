' Prepares the tax-report form when it opens: it points each table adapter at the connection
' string typed on Form1, loads the lookup tables into the shared dataset, then narrows the
' bindings to the branch shown on the main MDI form. Voucher bindings are filtered by voucher type
' plus that branch, and four template combos are filled from report folders under the current
' working directory. Each folder read has its own error handler, so a missing folder leaves only
' that combo empty. The connection strings must be set before any Fill runs.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Partial Public Class TaxFrm
    Inherits System.Windows.Forms.Form

    Private Sub TaxFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the per-user Windows regional short-date pattern, so the day/month/year order
        ' applies to every program run by this user, not only this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Fill runs only after all six connection strings above are assigned, since each adapter
        ' opens its own connection.
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        ' The branch combo mirrors the main form's branch and can be edited only when that label
        ' is enabled.
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCmb.Enabled = True
        Else
            BranchCmb.Enabled = False
        End If
        ' Single quotes are doubled so a branch such as A'B becomes 'A''B' and the filter
        ' expression still parses.
        VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        VoucherSettingTBLBindingSource1.Filter = "VoucherType = 'Sales Return'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        VoucherSettingTBLBindingSource2.Filter = "VoucherType = 'Receipt'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        VoucherSettingTBLBindingSource3.Filter = "VoucherType = 'Purchase'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        VoucherSettingTBLBindingSource4.Filter = "VoucherType = 'Purchase Return'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        VoucherSettingTBLBindingSource5.Filter = "VoucherType = 'Payment'and VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"

        SalesCmbo.Text = "Sales"
        SalesRtnCombo.Text = "Sales Return"
        PurchaseCombo.Text = "Purchase"
        PurchaseRtnCmb.Text = "Purchase Return"
        PaymentCmb.Text = "Payment"

        'Reports
        On Error GoTo L0
        MSTmpCombo.Items.Clear()
        Dim Folder1path As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvat"
        Dim foldercount1 As String() = Directory.GetFiles(Folder1path)
        For Each file As String In foldercount1
            ' Only the bare name is listed, so "Standard.rpt" shows as "Standard".
            MSTmpCombo.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file))
        Next
L0:
        ' Clears the active error so the next On Error GoTo can take effect.
        On Error GoTo -1
        'PVReports
        On Error GoTo L1
        pvtemplatescmb.Items.Clear()
        Dim Folder1pathpv As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatPV"
        Dim foldercountpv As String() = Directory.GetFiles(Folder1pathpv)
        For Each file As String In foldercountpv
            pvtemplatescmb.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file))
        Next
L1:
        On Error GoTo -1
        On Error GoTo L2
        PMTemplCombo.Items.Clear()
        Dim Folder1path1 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatProfitMargin"
        Dim foldercount11 As String() = Directory.GetFiles(Folder1path1)
        For Each file1 As String In foldercount11
            PMTemplCombo.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file1))
        Next
L2:
        On Error GoTo -1
        On Error GoTo L3
        SMRtemplatecmb.Items.Clear()
        Dim Folder1path12 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatSummary"
        Dim foldercount111 As String() = Directory.GetFiles(Folder1path12)
        For Each file1 As String In foldercount111
            SMRtemplatecmb.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file1))
        Next
L3:
        ' Uses the branch combo text set earlier, so companies match the main form's branch.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCmb.Text.Replace("'", "''") & "'"

        TabControl1.Appearance = TabAppearance.FlatButtons
        ' A one-pixel fixed item height with flat buttons collapses the tab strip, so pages are
        ' shown through code rather than tab headers.
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.SizeMode = TabSizeMode.Fixed
    End Sub

    Private Sub POSTabBtn_Click(sender As Object, e As EventArgs)

    End Sub
End Class
