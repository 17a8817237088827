' Seeds each branch's default records and the first admin account during setup.
' ProductionBtn_Click walks the branch binding source one row at a time and uses BranchNameTextBox
' as the current branch. For each branch it narrows the voucher-setting and stock-location binding
' sources with a Filter, and adds and saves the rows that are missing through their table
' adapters. It then runs a guarded SQL insert for the report title. AdminBtn_Click adds the admin
' user the same way. Each handler ends by calling the next step's click handler, and the filters
' and positions it sets are left in place afterwards.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ProductionBtn_Click sets its Filter to one branch at a time, then reads
    ''' StockLocBranchTextBox to decide whether that branch still needs a location row.
    ''' </summary>
    Friend WithEvents StockLocationHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockLocationHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter
    Friend WithEvents StockLocationHeadDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' An empty value after the stock-location filter is set is taken to mean the branch has no
    ''' location yet.
    ''' </summary>
    Friend WithEvents StockLocBranchTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Adds any missing default voucher settings, a default stock location and a report title row
    ''' for every branch in the branch grid, then goes on to the party area step. It is safe to run again because each row is
    ''' added only when the filtered lookup finds nothing.
    ''' </summary>
    Private Sub ProductionBtn_Click(sender As Object, e As EventArgs) Handles ProductionBtn.Click

        Dim Numrow As Integer
        ' RowCount is taken once before the loop, so rows added during the pass do not change the
        ' number of passes. For example, 3 grid rows give Numrow 4, and the loop runs for k = 1 to
        ' 3.
        Numrow = BranchHeadTblDataGridView.RowCount + 1
        BranchHeadTblBindingSource.MoveFirst()
        ' Each pass handles the branch at the binding source's current position. MoveNext at the
        ' end of the pass moves BranchNameTextBox on to the next branch.
        For k As Integer = 1 To Val(Numrow) - 1
            ' Single quotes in the branch name are doubled so the filter expression stays valid.
            ' For example, O'Hara becomes VoucherBranch ='O''Hara'.
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Production'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            ' The comparison is read right after the filter changes. A VoucherBranchTextBox value
            ' that differs from the branch name is treated as "no such voucher setting for this
            ' branch yet".
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                ' SelectNewRow is given the new row from AddNew. The cell writes that follow rely
                ' on CurrentRow being that new row.
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Production"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                ' The order matters: Validate, then EndEdit commits the pending new row to the
                ' table, and only then does Update send it as an insert. Saving inside the pass
                ' means the insert is stored before the filter is changed for the next voucher
                ' name.
                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If

            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Physical Stock'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Physical Stock"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If

            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Proforma Invoice'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Proforma Invoice"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Project'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Project"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Location Transfer'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Location Transfer"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='JournalAdv'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "JournalAdv"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "JournalAdv"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If
            ' The receipt and payment defaults also fill cells 3 to 7 with print-preview,
            ' permission and caption texts. The other voucher names set only cells 0 to 2.
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Receipt (Customers)'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Receipt (Customers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt (Customers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                VoucherSettingTBLDataGridView.CurrentRow.Cells(3).Value = "Show Print Preview"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(4).Value = "Allow"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(5).Value = "Receipt (Customers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(6).Value = "To :"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(7).Value = "Voucher No. "
                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If

            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Payment (Suppliers)'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Payment (Suppliers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Payment (Suppliers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text
                VoucherSettingTBLDataGridView.CurrentRow.Cells(3).Value = "Show Print Preview"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(4).Value = "Allow"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(5).Value = "Payment (Suppliers)"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(6).Value = "To :"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(7).Value = "Voucher No. "
                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If

            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Journal'and VoucherBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If BranchNameTextBox.Text <> VoucherBranchTextBox.Text Then
                SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Journal"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Journal"
                VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchNameTextBox.Text


                Validate()
                VoucherSettingTBLBindingSource.EndEdit()
                VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)
            End If

            ' The stock-location check uses its own filter on the branch column alone. Any
            ' existing location row for the branch, whatever its name, is enough to skip adding
            ' one.
            StockLocationHeadBindingSource.Filter = "StockLocBranch ='" & BranchNameTextBox.Text.Replace("'", "''") & "'"
            If StockLocBranchTextBox.Text = "" Then
                SelectNewRow(StockLocationHeadDataGridView, StockLocationHeadBindingSource.AddNew())
                ' Cell 0 is not written. Only the branch and the name "<Default>" are set on the
                ' new location row.
                StockLocationHeadDataGridView.CurrentRow.Cells(1).Value = BranchNameTextBox.Text
                StockLocationHeadDataGridView.CurrentRow.Cells(2).Value = "<Default>"

                Validate()
                StockLocationHeadBindingSource.EndEdit()
                ' The location row is saved at once, in the same Validate, EndEdit, Update order
                ' as the voucher rows.
                StockLocationHeadTableAdapter.Update(DordaFenDBDataSet)
            End If
            ' The branch's report title row, as NewBranch adds it with a new branch: the reports
            ' update its texts by RptBranch and need it (the first branch gets no other).
            Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
                ' The existence check and the insert run in a single statement on the server, so a
                ' repeat run for a branch that already has its row inserts nothing.
                Using cmd As New SqlClient.SqlCommand("IF NOT EXISTS (SELECT 1 FROM ReportTittle WHERE RptBranch = @RptBranch) INSERT INTO ReportTittle (RptBranch) VALUES (@RptBranch)", con)
                    ' The branch name is passed as a parameter, so quotes in it need no escaping
                    ' here, unlike in the filter strings above.
                    cmd.Parameters.AddWithValue("@RptBranch", BranchNameTextBox.Text)
                    ' A new connection is opened and closed on each pass, using the connection
                    ' string held in Form1.DTConText.
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Moving to the next branch changes BranchNameTextBox, which every filter in the next
            ' pass is built from.
            BranchHeadTblBindingSource.MoveNext()
        Next
        ' The branch list is returned to the first row before continuing to the party area step
        ' (the admin account step follows the voucher names, whose rights it gives).
        BranchHeadTblBindingSource.MoveFirst()
        ' The same sender and arguments are passed on, so the party area step runs as if its own
        ' button had been clicked.
        PartyAreaBtn_Click(sender, e)
    End Sub

    Private Sub AdminBtn_Click(sender As Object, e As EventArgs) Handles AdminBtn.Click


        ' The filter narrows the users to the admin name. An empty UserNameTextBox afterwards is
        ' taken to mean no admin user exists yet.
        UserAcc2BindingSource.Filter = "UserName ='admin'"
        If UserNameTextBox.Text = "" Then
            ' The new row becomes the binding source's current row. The text boxes set below
            ' belong to it.
            UserAcc2BindingSource.AddNew()
            UserNameTextBox.Text = "admin"
            PasswordTextBox.Text = "admin"
            UserRollTextBox.Text = "Admin"
            UsrBranchTextBox.Text = "Main Branch"
            ' AllowedPC is written straight to the current DataRowView instead of through a text
            ' box.
            CType(UserAcc2BindingSource.Current, DataRowView)("AllowedPC") = "Allow to login any computer"

            ' Validate and WriteBoundBoxes run before EndEdit closes the new row, and Update saves
            ' it last. If admin already exists, nothing is written.
            Validate()
            WriteBoundBoxes(Me, UserAcc2BindingSource)
            UserAcc2BindingSource.EndEdit()
            UserAcc2TableAdapter.Update(DordaFenDBDataSet)
        End If

        ' The permission step always runs next, whether or not an admin row was added.
        PermissionBtn_Click(sender, e)


    End Sub
End Class
