' Builds a branch-filtered sales and cash collection report. On load it points five table adapters
' at the connection string held on Form1 and fills their tables into one shared dataset. On a
' ViewReport click it filters a set of binding sources over those tables by the picked date range
' and the main form's branch, then refreshes the report viewer. The header text boxes are written
' and saved to the report title table before that refresh. A timer checks the user's permission
' row on the main MDI form, closes the form on Block, and then disables itself.
Imports Microsoft.Win32
Imports System.Globalization
Partial Public Class CashClosingReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents LedVoucherType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactionsTBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents RptBranchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RptTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RptDateFrmAndToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TransactionSingleTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn278 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn279 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn280 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn281 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn282 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn283 As DataGridViewTextBoxColumn
    Friend WithEvents TransactionsTBLBindingSource4 As BindingSource
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Timer1 As Timer

    ''' <summary>
    ''' Validate commits edits still pending in controls, and EndEdit pushes the current row into
    ''' TransactionsTBL. UpdateAll then writes the dataset's pending changes back through the
    ''' manager.
    ''' </summary>
    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CashClosingReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Writes the current user's short date format to the registry, so it affects other
        ' programs too. The date pickers then show dates in this dd/MM/yyyy format.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Connection strings must be set before the Fill calls below. Every adapter takes its
        ' string from the text of Form1.DTConText at load time.
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Each Fill loads its table with no date or branch restriction. All narrowing is done
        ' later in memory by the BindingSource filters in ViewReport_Click.
        TransactionSingleTBLTableAdapter.Fill(DordaFenDBDataSet.TransactionSingleTBL)
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        TransactionsTBLTableAdapter.Fill(DordaFenDBDataSet.TransactionsTBL)
        LedgerMainTBLTableAdapter.Fill(DordaFenDBDataSet.LedgerMainTBL)

    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click

        ' Company and title rows are limited to the branch shown on the main form, so the report
        ' header carries only that branch's details.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"


        ReportTittleBindingSource.Filter = "RptBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        ' These bound text boxes edit the current ReportTittle row. Validate and EndEdit commit
        ' the values, and Update saves them to the database before the report is refreshed.
        RptTittleTextBox.Text = "Collection Report"
        RptDateFrmAndToTextBox.Text = DateTimePicker1.Text & " To " & DateTimePicker2.Text
        RptBranchTextBox.Text = MdiMainFrm.branchlbl.Text
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)


        ' Every range runs from midnight at the start of the From day up to, but not including,
        ' midnight after the To day. Picking the same day in both pickers therefore covers that
        ' whole day even when MDate carries a time. This source takes all sales, and the next four
        ' split them by MMop into Cash, Bank, Mixed and Credit.
        TransactionsTBLBindingSource4.Filter = "MDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MVoucherType ='Sales'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        TransactionsTBLBindingSource.Filter = "MDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MVoucherType ='Sales'and MMop ='Cash'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        TransactionsTBLBindingSource1.Filter = "MDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MVoucherType ='Sales'and MMop ='Bank'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        TransactionsTBLBindingSource2.Filter = "MDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MVoucherType ='Sales'and MMop ='Mixed'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        TransactionsTBLBindingSource3.Filter = "MDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MVoucherType ='Sales'and MMop ='Credit'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        ' Both ledger filters take Cash ledger rows whose voucher type is not Sales. Val(0) yields
        ' 0, so this source keeps rows whose LedDr equals 0 and the next keeps rows whose LedCr
        ' equals 0.
        LedgerMainTBLBindingSource.Filter = "LedDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and LedDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and LedLedgerName ='Cash'and LedBranch ='" & MdiMainFrm.branchlbl.Text & "'and LedVoucherType <> 'Sales'and LedDr = '" & Val(0) & "'"
        LedgerMainTBLBindingSource1.Filter = "LedDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and LedDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and LedLedgerName ='Cash'and LedBranch ='" & MdiMainFrm.branchlbl.Text & "'and LedVoucherType <> 'Sales'and LedCr = '" & Val(0) & "'"
        ' Mixed-payment sales are also read from TransactionSingleTBL, which uses its own
        ' MS-prefixed column names.
        TransactionSingleTBLBindingSource.Filter = "MsDate >= " & FilterDate(DateTimePicker1.Value.Date) & " and MSDate < " & FilterDate(DateTimePicker2.Value.Date.AddDays(1)) & " and MSVoucherType ='Sales'and MSModeOfPayment ='Mixed'and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        ' The viewer renders from the binding sources, so this refresh has to come after all the
        ' filters above are set.
        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Any runtime error jumps straight to L0, which disables the timer. The permission check
        ' therefore runs at most once each time the timer is enabled.
        On Error GoTo L0

        ' Filtering the main form's permission source to this user and the Collection Report entry
        ' leaves the matching record as the grid's current row. Cell index 2 is read as the access
        ' value, and Block closes this form. If no row matches, CurrentRow is Nothing and the form
        ' stays open.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Collection Report'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then

            Me.Close()

        End If
L0:
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' DataView filter expressions expect dates between # signs, month first. InvariantCulture
    ''' keeps that order whatever short date format the load step wrote to the registry, so day 3 of
    ''' month 12 in year Y becomes #12/03/Y#.
    ''' </summary>
    Private Function FilterDate(d As Date) As String
        Return "#" & d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
    End Function
End Class
