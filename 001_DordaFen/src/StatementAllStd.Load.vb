' Loads company, report-title, ledger and branch tables into a typed dataset through a connection
' string read from Form1's text box. It also lists the report template names found in a folder
' beside the executable, and filters the ledger binding source by the category picked in
' ComboBox1. The save button commits pending edits, then writes changed tables back through the
' table adapter manager.
Imports Microsoft.Reporting.WinForms

Partial Public Class StatementAllStd
    Inherits System.Windows.Forms.Form

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the edit in progress into the dataset first; without them
        ' UpdateAll would miss the last changed value.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StatementAllStd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string must be replaced before its Fill, or that table reads
        ' from the designer's default database.
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.LedgerAllMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerAllMainTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerAllMain)
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        ComboBox1.Text = "All"

        ComboBox2.Items.Clear()
        ' This path is relative to the executable's folder, not the current working directory, and
        ' GetFiles throws if the folder does not exist.
        Dim dir As String = System.Windows.Forms.Application.StartupPath & "\Templates\Reports\StatementOfAccountsAll"
        For Each foundFile As String In System.IO.Directory.GetFiles(dir)
            ' Only the bare name is listed, so "Standard.rdlc" appears as "Standard".
            ComboBox2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(foundFile))
        Next
        ' This is the second ledger binding source, limited to employee ledgers; ComboBox1 filters
        ' the other one.
        LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"

        Me.ReportViewer1.RefreshReport()

    End Sub


    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
            ' Column index 3 is shown only when all branches are included; the index is
            ' positional, so reordering the grid's columns changes which column this toggles.
            LedgerAllMainDataGridView.Columns(3).Visible = True
        Else
            BranchCombo.Enabled = True
            LedgerAllMainDataGridView.Columns(3).Visible = False
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "All" Then
            LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay <>'For not equel to ledger type'"
        Else
            ' Account groups filter on LedgerUnder, ledger types on LedLedgerType, and dashboard
            ' categories on LedDashboardDisplay. Text matching none of the lists leaves the
            ' previous filter unchanged.
            If ComboBox1.Text = "Assets" Or ComboBox1.Text = "Liabilities" Or ComboBox1.Text = "Capital" Or ComboBox1.Text = "Direct Expenses" Or ComboBox1.Text = "Indirect Expenses" Or ComboBox1.Text = "Direct Income" Or ComboBox1.Text = "Indirect Income" Then
                LedgerHeadTblBindingSource.Filter = "LedgerUnder ='" & ComboBox1.Text & "'"
            End If
            If ComboBox1.Text = "Customer" Or ComboBox1.Text = "Supplier" Or ComboBox1.Text = "Income" Or ComboBox1.Text = "Expenses" Or ComboBox1.Text = "Employee" Then
                If CheckBox1.Checked = True Then
                    ' The salesman filter applies only when CheckBox1 is checked. Quotes in the
                    ' salesman name are doubled, so O'Neil becomes 'O''Neil'.
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType ='" & ComboBox1.Text & "'and LedDefaultSalesMan ='" & ComboBox3.Text.Replace("'", "''") & "'"
                Else
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType ='" & ComboBox1.Text & "'"
                End If

            End If
            If ComboBox1.Text = "CASH ON HAND" Or ComboBox1.Text = "CASH ON BANK" Or ComboBox1.Text = "PAYABLES" Or ComboBox1.Text = "RECEIVABLES" Or ComboBox1.Text = "FIXED ASSETS" Then
                LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='" & ComboBox1.Text & "'"
            End If

        End If

    End Sub

End Class
