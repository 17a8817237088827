' Seeds default setup rows in the database, adding each one only when a filtered lookup finds
' none. Button2_Click_1 steps through the branch rows in BranchHeadTblBindingSource. For each
' branch it adds any missing voucher setting among four fixed voucher names, plus a "<Default>"
' stock location. A separate chain starts at PartyAreaBtn_Click, which ensures a default party
' area and calls UpdateDataEntry_Click; that method ensures three named update rows and calls
' DefaultSMSSettingCreation_Click, which creates an SMS settings row when the grid is empty and
' then calls TaxCategBtn_Click. Each check sets a Filter (or reads a row count) and then reads a
' bound box or grid, so an empty box or zero rows means no match, and each insert ends with
' EndEdit and the table adapter's Update on DordaFenDBDataSet.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StockLocationNameTextBox As TextBox
    ''' <summary>
    ''' Each BindingSource and TableAdapter pair follows one pattern: the source is filtered and
    ''' edited in memory, and the adapter writes DordaFenDBDataSet changes back to the database.
    ''' </summary>
    Friend WithEvents AreaPartyTBLBindingSource As BindingSource
    Friend WithEvents AreaPartyTBLTableAdapter As DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter
    ''' <summary>
    ''' PartyAreaNameTextBox and UpdNameTextBox act as probes as well as inputs: after their
    ''' source's Filter is set, an empty box means the filtered list has no row.
    ''' </summary>
    Friend WithEvents PartyAreaNameTextBox As TextBox
    Friend WithEvents PartyAreaDelDriverTextBox As TextBox
    Friend WithEvents DataEntryUpdBindingSource As BindingSource
    Friend WithEvents DataEntryUpdTableAdapter As DordaFenDBDataSetTableAdapters.DataEntryUpdTableAdapter
    Friend WithEvents UpdNameTextBox As TextBox
    ''' <summary>
    ''' StatusTextBox receives "No" for every update row that UpdateDataEntry_Click creates.
    ''' </summary>
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents SMSSettingsTBLBindingSource As BindingSource
    Friend WithEvents SMSSettingsTBLTableAdapter As DordaFenDBDataSetTableAdapters.SMSSettingsTBLTableAdapter
    ''' <summary>
    ''' The row count of this grid decides whether a default SMS row is created, and the new row's
    ''' values are written into its cells by index.
    ''' </summary>
    Friend WithEvents SMSSettingsTBLDataGridView As DataGridView

    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
        ' The loop runs RowCount times: with 3 rows, RowCounter is 4 and m goes from 1 to 3.
        Dim RowCounter As Integer = BranchHeadTblDataGridView.RowCount + 1
        ' Starting at the first branch keeps BranchNameTextBox in step with the loop, and MoveNext
        ' at the end of each pass advances it.
        BranchHeadTblBindingSource.MoveFirst()
        For m = 1 To Val(RowCounter) - 1
            ' Doubling single quotes keeps the filter expression valid for a branch name such as
            ' O'Neil, which becomes 'O''Neil'.
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Production'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            ' Equal text means a Production row for this branch exists and is shown in the bound
            ' box, so nothing is added; otherwise a row is created.
            If (BranchNameTextBox.Text = VoucherBranchTextBox.Text) Then
            Else
                ' Cells 0 and 1 both get the voucher name and cell 2 gets the branch; these writes
                ' go to CurrentRow, so they land in the new row only if it is current at that
                ' point.
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Production"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                ' Validate, EndEdit and then Update must run in this order; without EndEdit the
                ' added row may still be pending when Update runs.
                Me.Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            End If
            ' The same check-and-add step repeats for Physical Stock, Proforma Invoice and
            ' Project, and each new Filter makes the bound box reflect that name.
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Physical Stock'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If (BranchNameTextBox.Text = VoucherBranchTextBox.Text) Then
            Else
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Physical Stock"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                Me.Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            End If
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Proforma Invoice'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If (BranchNameTextBox.Text = VoucherBranchTextBox.Text) Then
            Else
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Proforma Invoice"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                Me.Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            End If
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Project'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If (BranchNameTextBox.Text = VoucherBranchTextBox.Text) Then
            Else
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Project"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                Me.Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            End If
            ' An empty StockLocBranchTextBox under this filter means the branch has no stock
            ' location yet, so one named "<Default>" is added.
            StockLocationHeadBindingSource.Filter = "StockLocBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If (StockLocBranchTextBox.Text = "") Then
                StockLocationHeadBindingSource.AddNew()
                StockLocBranchTextBox.Text = BranchNameTextBox.Text
                StockLocationNameTextBox.Text = "<Default>"
                Me.Validate()
                WriteBoundBoxes(Me, StockLocationHeadBindingSource)
                StockLocationHeadBindingSource.EndEdit()
                StockLocationHeadTableAdapter.Update(Me.DordaFenDBDataSet)
            Else
            End If
            BranchHeadTblBindingSource.MoveNext()
        Next
        ' Returning to the first branch leaves the branch list where the loop began.
        BranchHeadTblBindingSource.MoveFirst()
    End Sub

    Private Sub PartyAreaBtn_Click(sender As Object, e As EventArgs)
        ' Only the literal "<Default>" area is looked up, so other areas do not stop it being
        ' created.
        AreaPartyTBLBindingSource.Filter = "PartyAreaName = '<Default>'"
        If PartyAreaNameTextBox.Text = "" Then
            AreaPartyTBLBindingSource.AddNew()
            PartyAreaNameTextBox.Text = "<Default>"
            PartyAreaDelDriverTextBox.Text = "Employee"
            Me.Validate()
            WriteBoundBoxes(Me, AreaPartyTBLBindingSource)
            AreaPartyTBLBindingSource.EndEdit()
            AreaPartyTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        Else
        End If
        ' The chain continues whether or not a row was added.
        UpdateDataEntry_Click(sender, e)
    End Sub

    Private Sub UpdateDataEntry_Click(sender As Object, e As EventArgs)
        ' Each of the three names is checked separately, and a name already present is left
        ' unchanged, so a repeat run adds nothing.
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update Total Cost Value'"
        If UpdNameTextBox.Text = "" Then
            DataEntryUpdBindingSource.AddNew()
            UpdNameTextBox.Text = "Update Total Cost Value"
            StatusTextBox.Text = "No"
            Me.Validate()
            WriteBoundBoxes(Me, DataEntryUpdBindingSource)
            DataEntryUpdBindingSource.EndEdit()
            DataEntryUpdTableAdapter.Update(Me.DordaFenDBDataSet)
        Else
        End If
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update AccountSpecification'"
        If UpdNameTextBox.Text = "" Then
            DataEntryUpdBindingSource.AddNew()
            UpdNameTextBox.Text = "Update AccountSpecification"
            StatusTextBox.Text = "No"
            Me.Validate()
            WriteBoundBoxes(Me, DataEntryUpdBindingSource)
            DataEntryUpdBindingSource.EndEdit()
            DataEntryUpdTableAdapter.Update(Me.DordaFenDBDataSet)
        Else
        End If
        DataEntryUpdBindingSource.Filter = "UpdName = 'TransactionUpdV2'"
        If UpdNameTextBox.Text = "" Then
            DataEntryUpdBindingSource.AddNew()
            UpdNameTextBox.Text = "TransactionUpdV2"
            StatusTextBox.Text = "No"
            Me.Validate()
            WriteBoundBoxes(Me, DataEntryUpdBindingSource)
            DataEntryUpdBindingSource.EndEdit()
            DataEntryUpdTableAdapter.Update(Me.DordaFenDBDataSet)
        Else
        End If
        ' The SMS step always runs next, whatever the three checks found.
        DefaultSMSSettingCreation_Click(sender, e)
    End Sub

    Private Sub DefaultSMSSettingCreation_Click(sender As Object, e As EventArgs)
        ' VB converts the string "0" for a numeric comparison, so any existing row, whatever its
        ' values, skips creation.
        If SMSSettingsTBLDataGridView.RowCount = "0" Then
            SelectNewRow(SMSSettingsTBLDataGridView, SMSSettingsTBLBindingSource.AddNew())
            ' Cell 0 is not set here, and cells 1 through 10 all get "Default".
            SMSSettingsTBLDataGridView.CurrentRow.Cells(1).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(2).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(3).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(4).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(5).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(6).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(7).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(8).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(9).Value = "Default"
            SMSSettingsTBLDataGridView.CurrentRow.Cells(10).Value = "Default"

            Me.Validate()
            SMSSettingsTBLBindingSource.EndEdit()
            SMSSettingsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        Else
        End If
        ' TaxCategBtn_Click is called whether or not a row was added.
        TaxCategBtn_Click(sender, e)
    End Sub

End Class
