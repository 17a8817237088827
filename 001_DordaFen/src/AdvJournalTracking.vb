''' <summary>
''' Lets the user browse and search the ledger voucher table, and opens the matching voucher form
''' when a row is double-clicked. On load, both table adapters take their connection string from
''' Form1's DTConText text and then fill the voucher and branch tables. Each change to SearchText2
''' rebuilds the binding source's row filter from the search mode, BranchCombo and AllCheck. A
''' double-click opens an entry form chosen by the row's type, but only when the row's branch
''' matches MdiMainFrm's branch label. Panel2's three mouse handlers share the drag flag and the two
''' cursor offsets to move the form.
''' </summary>
Public Class AdvJournalTracking

    ''' <summary>
    ''' Set on MouseDown and cleared on MouseUp, so MouseMove repositions the form only while the
    ''' button is held.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Together with mousey, holds the cursor's offset from the form's top-left corner at press
    ''' time.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' For example, with Left 100 and cursor X 130, mousex is 30. A later cursor X of 200 gives
        ' Left 170, so the grabbed point stays under the pointer.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub LedgerVoucherTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerVoucherTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value and EndEdit pushes the current row into the
        ' dataset before UpdateAll writes the changes. Without EndEdit, the row still being edited
        ' would be left out of the save.
        Me.Validate()
        Me.LedgerVoucherTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub AdvJournalTracking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the Fill calls below so both tables load from
        ' the database named in Form1.
        Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.LedgerVoucherTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerVoucherTBL)
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' Branch choices are offered only when the main form's branch label is enabled. Otherwise
        ' the search stays limited to whatever BranchCombo already shows.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If

        ItemSearchModeComboBox.Text = "Cheque No/Ref"
        SearchText2.Focus()

    End Sub


    Private Sub SearchText2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchText2.TextChanged
        ' Apostrophes are doubled in every mode so the text cannot end the filter's string
        ' literal. Like-escaping is skipped for Voucher Number and Amount because those modes
        ' compare with equality. For example, Narration text 50% becomes 50[%], which matches a
        ' literal percent sign.
        Dim searchValue As String = SearchText2.Text.Replace("'", "''")
        If ItemSearchModeComboBox.Text <> "Voucher Number" AndAlso ItemSearchModeComboBox.Text <> "Amount" Then
            searchValue = EscapeLikeValue(searchValue)
        End If
        ' The branch text is quoted the same way because it is also placed inside a filter
        ' literal.
        Dim branchValue As String = BranchCombo.Text.Replace("'", "''")
        ' Clearing the search box removes the filter in the Else branch, showing all loaded rows
        ' again.
        If SearchText2.Text <> "" Then
            ' With no mode chosen, the method returns and the previous filter stays in force.
            If ItemSearchModeComboBox.Text = "" Then
                MsgBox("Please Select A Search Mode")
                Exit Sub
            End If
            ' With AllCheck cleared, each mode is combined with an equality test on the branch in
            ' BranchCombo. A mode text not listed here leaves the filter unchanged.
            If AllCheck.Checked = False Then
                If ItemSearchModeComboBox.Text = "Voucher" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinVoucherName Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Voucher Number" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinVoucherNo = '" + searchValue + "'"

                End If
                If ItemSearchModeComboBox.Text = "Cheque No/Ref" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSingChqNo Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Debit Ledger" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinDebitLedger Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Credit Ledger" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinCreditLedger Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Narration" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinNarration Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Amount" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch = '" + branchValue + "'and LedSinAmount = '" + searchValue + "'"
                End If
            End If
            ' With AllCheck set, the branch test is an inequality against a fixed text, so rows
            ' from any branch pass unless their branch holds exactly that text.
            If AllCheck.Checked = True Then
                If ItemSearchModeComboBox.Text = "Voucher" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinVoucherName Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Voucher Number" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinVoucherNo = '" + searchValue + "'"

                End If
                If ItemSearchModeComboBox.Text = "Cheque No/Ref" Then

                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSingChqNo Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Debit Ledger" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinDebitLedger Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Credit Ledger" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinCreditLedger Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Narration" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinNarration Like '%" + searchValue + "%'"

                End If
                If ItemSearchModeComboBox.Text = "Amount" Then
                    LedgerVoucherTBLBindingSource.Filter = "LedSinBranch <> 'WithoutBranchSerchAllBranches'and LedSinAmount = '" + searchValue + "'"
                End If
            End If
        Else
            LedgerVoucherTBLBindingSource.RemoveFilter()
        End If
    End Sub

    Private Function EscapeLikeValue(ByVal value As String) As String
        ' Wraps characters that have a meaning inside a Like pattern in brackets so they match literally.
        Dim sb As New System.Text.StringBuilder()
        ' Each of the four characters becomes a one-character bracket set, and all other
        ' characters are copied unchanged. An empty input returns an empty string.
        For Each c As Char In value
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    Private Sub LedgerVoucherTBLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerVoucherTBLDataGridView.CellContentClick

    End Sub

    Private Sub LedgerVoucherTBLDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedgerVoucherTBLDataGridView.DoubleClick
        ' Any error in the handler, such as a double-click with no current row, jumps to L0 and
        ' the handler ends silently.
        On Error GoTo L0
        ' Cell 9 is compared with voucher type names and cell 10 with the branch label. Because
        ' the type names differ, at most one of the three blocks acts on a row.
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "Contra" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "Journal" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "Opening" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = MdiMainFrm.branchlbl.Text Then
                ' MdiParent is set before Show so the form opens inside the main window. Cell 0
                ' goes to TittleHead and cell 1 to TempVcno after the form is shown.
                Journalfrm3.MdiParent = MdiMainFrm
                Journalfrm3.Show()
                Journalfrm3.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(0).Value
                Journalfrm3.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "Payment" Or LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "Receipt" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = MdiMainFrm.branchlbl.Text Then
                RecPayFrm.MdiParent = MdiMainFrm
                RecPayFrm.Show()
                RecPayFrm.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(0).Value
                RecPayFrm.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
        If LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = "JournalAdv" Then
            If LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = MdiMainFrm.branchlbl.Text Then
                JournalAdvFrm.MdiParent = MdiMainFrm
                JournalAdvFrm.Show()
                JournalAdvFrm.TittleHead.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(0).Value
                JournalAdvFrm.TempVcno.Text = LedgerVoucherTBLDataGridView.CurrentRow.Cells(1).Value
            Else
                MsgBox("Cant Access Other Branches Vouchers")
            End If
        End If
L0:
    End Sub

    Private Sub AdvJournalTracking_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' On each activation, RectangleShape2 is resized to the form's current size and placed at
        ' the origin, so it covers the whole form.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub AllCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCheck.CheckedChanged

        ' BranchCombo is disabled while AllCheck is set because the all-branches filters never
        ' read it.
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
    End Sub
End Class
