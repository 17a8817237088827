' Provides the editing, persistence and navigation logic for the statement reconciliation grid.
' Edits to the reconciliation checkbox (column 0), statement date (column 1) and description
' (column 2) are each written straight to LedgerMainTBL by LedID, read from column 16, before the
' grid keeps the change; on any failure the grid edit is cancelled or the old value is put back.
' The description handlers share three fields: CellBeginEdit fills them and CellEndEdit reads and
' clears them, so they only work as a pair. Other handlers open the source voucher for a
' double-clicked row, build the report from a chosen template and run the grid's table-adapter
' fill queries.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts to changes in the statement-date cell (column 1) while it is still being edited, so
    ''' the date is saved when the picker changes rather than when the cell loses focus.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_ReconciliationDateDirtyStateChanged(sender As Object, e As EventArgs) Handles LedgerMainTBLDataGridView.CurrentCellDirtyStateChanged

        Dim Cell = LedgerMainTBLDataGridView.CurrentCell

        If Not LedgerMainTBLDataGridView.IsCurrentCellDirty OrElse Cell Is Nothing OrElse Cell.ColumnIndex <> 1 OrElse Cell.OwningRow.IsNewRow Then Exit Sub
        Dim EditingControl = TryCast(LedgerMainTBLDataGridView.EditingControl, ReconciliationDateEditingControl)
        ' Goes on only when the editing control reports that the user changed its value, not just
        ' that the cell became dirty.
        If EditingControl Is Nothing OrElse Not EditingControl.EditingControlValueChanged Then Exit Sub

        Try
            Dim CurrentValue = Cell.Value
            ' A cell with Nothing, DBNull or blank text counts as having no date.
            Dim CurrentHasDate = CurrentValue IsNot Nothing AndAlso
                Not IsDBNull(CurrentValue) AndAlso
                Not String.IsNullOrWhiteSpace(Convert.ToString(CurrentValue))
            ' Skips the write when nothing changed. Both unchecked means no date, and the same
            ' calendar day means no change, because only the date part is stored. For example, a
            ' stored value with a time of day and a picker on that same day gives equal Dates, so
            ' nothing is written.
            If EditingControl.Checked = CurrentHasDate Then
                If Not CurrentHasDate OrElse Convert.ToDateTime(CurrentValue).Date = EditingControl.Value.Date Then
                    Exit Sub
                End If
            End If

            Dim LedIDValue = Cell.OwningRow.Cells(16).Value
            If LedIDValue Is Nothing OrElse IsDBNull(LedIDValue) Then
                Throw New InvalidOperationException("The ledger entry could not be identified.")
            End If

            ' An unchecked picker clears the date by storing DBNull; a checked one stores the date
            ' with no time part.
            Dim NewDateValue As Object = If(EditingControl.Checked, DirectCast(EditingControl.Value.Date, Object), DBNull.Value)
            Using SqlCon = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using SqlCmd = New SqlCommand("UPDATE LedgerMainTBL SET LedReconDate = @LedReconDate WHERE LedID = @LedID", SqlCon)
                    SqlCmd.Parameters.Add("@LedReconDate", SqlDbType.DateTime).Value = NewDateValue
                    SqlCmd.Parameters.Add("@LedID", SqlDbType.Int).Value = Convert.ToInt32(LedIDValue)
                    SqlCon.Open()
                    ' Zero affected rows means no row has this LedID, and this is treated as a
                    ' failure like any other.
                    If SqlCmd.ExecuteNonQuery() = 0 Then
                        Throw New InvalidOperationException("The ledger entry could not be found.")
                    End If
                End Using
            End Using

            ' The edit is committed to the grid only after the database update succeeds, so the
            ' grid never shows a date that was not saved.
            LedgerMainTBLDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Catch ex As Exception
            ' Any error, including the two thrown above, cancels the pending edit so the cell goes
            ' back to its stored value.
            LedgerMainTBLDataGridView.CancelEdit()
            MessageBox.Show("Unable to save the statement date. The previous value has been restored: " & ex.Message, "Standard Statement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the description cell, its value before the edit and its row's LedID, which CellEndEdit
    ''' needs in order to compare and save. Header rows (index below 0) and other columns are
    ''' ignored.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles LedgerMainTBLDataGridView.CellBeginEdit
        If e.RowIndex < 0 OrElse e.ColumnIndex <> 2 Then Return

        descriptionEditCell = LedgerMainTBLDataGridView.Rows(e.RowIndex).Cells(2)
        descriptionOriginalValue = descriptionEditCell.Value
        descriptionEditLedgerID = descriptionEditCell.OwningRow.Cells(16).Value
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellEndEdit
        ' Does nothing without a matching CellBeginEdit snapshot.
        If e.ColumnIndex <> 2 OrElse descriptionEditCell Is Nothing Then Return

        Dim Cell = descriptionEditCell
        Dim oldValue = descriptionOriginalValue
        Dim ledID = descriptionEditLedgerID
        ' The shared fields are cleared before any other work, so a later end-edit without a new
        ' begin-edit cannot reuse this snapshot.
        descriptionEditCell = Nothing
        descriptionOriginalValue = Nothing
        descriptionEditLedgerID = Nothing

        Dim newValue = Convert.ToString(Cell.Value)
        ' Both values go through Convert.ToString, so Nothing and an empty string compare equal
        ' and cause no write. The comparison is ordinal, so a change in letter case alone is still
        ' saved.
        If String.Equals(newValue, Convert.ToString(oldValue), StringComparison.Ordinal) Then Return

        Try
            If ledID Is Nothing OrElse IsDBNull(ledID) Then
                Throw New InvalidOperationException("The ledger entry could not be identified.")
            End If

            Using SqlCon = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using SqlCmd = New SqlCommand("UPDATE LedgerMainTBL SET LedReconDescription = @LedReconDescription WHERE LedID = @LedID", SqlCon)
                    ' A size of -1 sends the parameter as NVARCHAR(MAX), so long descriptions are
                    ' not truncated.
                    SqlCmd.Parameters.Add("@LedReconDescription", SqlDbType.NVarChar, -1).Value = newValue
                    SqlCmd.Parameters.Add("@LedID", SqlDbType.Int).Value = Convert.ToInt32(ledID)
                    SqlCon.Open()
                    If SqlCmd.ExecuteNonQuery() = 0 Then
                        Throw New InvalidOperationException("The ledger entry could not be found.")
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' On failure the cell gets its old value back directly. The edit has already ended, so
            ' CancelEdit would no longer restore it.
            Cell.Value = oldValue
            MessageBox.Show("Unable to save description. The previous value has been restored: " & ex.Message, "Standard Statement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the Actual Statement Balance box holds a number. Otherwise it reverts a
    ''' pending checkbox edit, tells the user and moves focus to the box.
    ''' </summary>
    Private Function RequireActualBankStatementBalance() As Boolean
        Dim BalanceValue As Decimal
        Dim BalanceStyles As NumberStyles =
            NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or
            NumberStyles.AllowLeadingSign Or NumberStyles.AllowTrailingSign Or
            NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or
            NumberStyles.AllowThousands

        ' Parsing tries the current culture first and then the invariant culture. The styles allow
        ' signs, parentheses and group separators but not currency symbols, so "(1,234.50)" parses
        ' under the invariant culture as -1234.50, while "$100" and an empty box fail.
        If Decimal.TryParse(ActualBankStatementBalance.Text, BalanceStyles, CultureInfo.CurrentCulture, BalanceValue) OrElse
           Decimal.TryParse(ActualBankStatementBalance.Text, BalanceStyles, CultureInfo.InvariantCulture, BalanceValue) Then
            Return True
        End If

        Dim CurrentCell = LedgerMainTBLDataGridView.CurrentCell
        ' Only a dirty checkbox cell is reverted, so the status the user tried to change goes back
        ' before the message appears.
        If CurrentCell IsNot Nothing AndAlso
           CurrentCell.ColumnIndex = 0 AndAlso
           LedgerMainTBLDataGridView.IsCurrentCellDirty Then
            LedgerMainTBLDataGridView.CancelEdit()
        End If

        MessageBox.Show("Please enter a valid Actual Statement Balance from your original statement before changing reconciliation status. Enter 0 if the statement balance is zero.",
                        "Statement Balance Required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ActualBankStatementBalance.Focus()
        ActualBankStatementBalance.SelectAll()
        Return False
    End Function

    ''' <summary>
    ''' Handles a toggle of the reconciliation checkbox (column 0) as soon as it becomes dirty. The
    ''' row is saved only if a statement balance has been entered and the row has a LedID.
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerMainTBLDataGridView.CurrentCellDirtyStateChanged
        Dim Cell = LedgerMainTBLDataGridView.CurrentCell

        If Not LedgerMainTBLDataGridView.IsCurrentCellDirty OrElse Cell Is Nothing OrElse Cell.ColumnIndex <> 0 OrElse Cell.OwningRow.IsNewRow Then Exit Sub
        If Not RequireActualBankStatementBalance() Then Exit Sub

        Dim LedIDValue = Cell.OwningRow.Cells(16).Value
        If LedIDValue Is Nothing OrElse IsDBNull(LedIDValue) Then
            LedgerMainTBLDataGridView.CancelEdit()
            Exit Sub
        End If

        Try
            ' EditedFormattedValue holds the new, not yet committed, checkbox state, and
            ' Cell.Value still holds the old one.
            Dim IsReconciled = Convert.ToBoolean(Cell.EditedFormattedValue)
            Dim NewStatus = If(IsReconciled, "Reconciled", "Not Reconciled")
            Dim DateCell = Cell.OwningRow.Cells(1)
            Dim CurrentDateValue = DateCell.Value
            Dim CurrentHasDate = CurrentDateValue IsNot Nothing AndAlso
                Not IsDBNull(CurrentDateValue) AndAlso
                Not String.IsNullOrWhiteSpace(Convert.ToString(CurrentDateValue))
            ' The statement date is filled in automatically only when a row is marked reconciled
            ' and has no date yet. Unchecking never changes the date, and an existing date is
            ' never overwritten.
            Dim AutoUpdateStatementDate = IsReconciled AndAlso Not CurrentHasDate
            Dim StatementDateValue As Date = StatementDT.Value
            Dim Sql = "UPDATE LedgerMainTBL SET LedReconStatus = @LedReconStatus"
            ' The SET list gets the date column only in that case, and the matching parameter is
            ' added below under the same condition.
            If AutoUpdateStatementDate Then Sql &= ", LedReconDate = @LedReconDate"
            Sql &= " WHERE LedID = @LedID"

            Using SqlCon = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                SqlCon.Open()

                ' Before marking a row reconciled, it checks whether this ledger has any earlier
                ' entry (dated before StartDate) that is not reconciled. A NULL status also counts
                ' as not reconciled.
                If IsReconciled Then
                    Dim PreviousUnreconciledSql = "SELECT TOP (1) 1 FROM LedgerMainTBL " &
                        "WHERE LedLedgerName = @LedgerName AND LedDate < @PeriodStart " &
                        "AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')"
                    ' With AllCheck cleared the check covers only the row's branch (column 7).
                    ' With it set, the check covers every branch of the ledger.
                    If Not AllCheck.Checked Then
                        PreviousUnreconciledSql &= " AND LedBranch = @Branch"
                    End If

                    Using PreviousUnreconciledCmd = New SqlCommand(PreviousUnreconciledSql, SqlCon)
                        PreviousUnreconciledCmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(Cell.OwningRow.Cells(9).Value))
                        PreviousUnreconciledCmd.Parameters.Add("@PeriodStart", SqlDbType.DateTime).Value = StartDate.Value.Date
                        If Not AllCheck.Checked Then
                            PreviousUnreconciledCmd.Parameters.AddWithValue("@Branch", Convert.ToString(Cell.OwningRow.Cells(7).Value))
                        End If

                        ' ExecuteScalar returns Nothing when the TOP (1) query finds no row, so
                        ' any returned value means at least one earlier entry is still open. Exit
                        ' Sub leaves inside the Using blocks, so the connection is still disposed.
                        If PreviousUnreconciledCmd.ExecuteScalar() IsNot Nothing Then
                            LedgerMainTBLDataGridView.CancelEdit()
                            MessageBox.Show("Previous-period reconciliation is incomplete. There are unreconciled entries before " & StartDate.Value.ToShortDateString() &
                                            " for this account. Please select the earlier period and reconcile all outstanding entries before continuing with the current period.",
                                            "Previous Period Reconciliation Required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                    End Using
                End If

                Using SqlCmd = New SqlCommand(Sql, SqlCon)
                    SqlCmd.Parameters.Add("@LedReconStatus", SqlDbType.NVarChar, 50).Value = NewStatus
                    SqlCmd.Parameters.Add("@LedID", SqlDbType.Int).Value = Convert.ToInt32(LedIDValue)
                    If AutoUpdateStatementDate Then SqlCmd.Parameters.Add("@LedReconDate", SqlDbType.DateTime).Value = StatementDateValue
                    If SqlCmd.ExecuteNonQuery() = 0 Then
                        Throw New InvalidOperationException("The ledger entry could not be found.")
                    End If
                End Using
            End Using

            ' The checkbox is committed only after the update succeeds. The date cell is then set
            ' to match the date that was written to the database.
            LedgerMainTBLDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
            If AutoUpdateStatementDate Then DateCell.Value = StatementDateValue
        Catch ex As Exception
            ' Any failure reverts the checkbox to its stored state.
            LedgerMainTBLDataGridView.CancelEdit()
            MessageBox.Show("Unable to update reconciliation status: " & ex.Message, "Standard Statement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the form that matches the double-clicked row's voucher type (column 6, plus column 15
    ''' for sales), passing the type and voucher number (column 8). This is allowed only when the
    ''' selected branch is the main frame's branch and the row belongs to that branch (column 7).
    ''' </summary>
    Private Sub LedgerMainTBLDataGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerMainTBLDataGridView.DoubleClick
        If BranchCombo.Text = MdiMainFrm.branchlbl.Text Then
            ' A runtime error anywhere in the dispatch below jumps to eh, which skips the
            ' remaining checks without a message.
            On Error GoTo eh
            ' The statement form is minimized before the voucher type is checked, so it is
            ' minimized even when no form matches.
            Me.WindowState = FormWindowState.Minimized
            If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = "Sales" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Cash Memo" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Service Register" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "POS" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Sales Return" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase Return" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Local Purchase" Then
                ' Only one transaction voucher can be open at a time, because the same form
                ' instance is reused.
                If MainTransaction2.Visible = True Then
                    MsgBox("Please close transaction voucher.")
                Else

                    If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                        MainTransaction2.MdiParent = MdiMainFrm
                        MainTransaction2.Width = MdiMainFrm.Width - 75
                        MainTransaction2.Height = MdiMainFrm.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen

                        MainTransaction2.Show()
                        ' The title and voucher number are set after Show.
                        MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                        MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                    Else
                        MsgBox("Cant Access Other Branches Vouchers")
                    End If


                End If
            End If

            ' The type checks are separate If blocks rather than ElseIf, so each one is checked in
            ' turn. The type sets used by the blocks do not overlap.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Contra" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Journal" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Opening" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    Journalfrm3.MdiParent = MdiMainFrm
                    Journalfrm3.Show()
                    Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgBox("Cant Access Other Branches Vouchers")
                End If
            End If

            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    RecPayFrm.MdiParent = MdiMainFrm
                    RecPayFrm.Show()
                    RecPayFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    RecPayFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else

                    MsgBox("Cant Access Other Branches Vouchers")

                End If

            End If

            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment (Suppliers)" OrElse LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt (Customers)" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    RecPayPartyFrm.MdiParent = MdiMainFrm
                    RecPayPartyFrm.Show()
                    RecPayPartyFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    RecPayPartyFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else

                    MsgBox("Cant Access Other Branches Vouchers",)

                End If

            End If


            If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "JournalAdv" Then
                If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                    JournalAdvFrm.MdiParent = MdiMainFrm
                    JournalAdvFrm.Show()
                    JournalAdvFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                    JournalAdvFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
                Else
                    MsgBox("Cant Access Other Branches Vouchers")
                End If
            End If
eh:
        Else
            MsgBox("Cant Access Other Branches Vouchers")
        End If
    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Switches from the grid to the report viewer and renders the selected template. It records
    ''' the template name, points the report at its .rdlc file, filters the company and title data
    ''' by branch and saves the title fields before refreshing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template")
        Else
            BlinkTimer.Enabled = False

            Panel7.Visible = True
            Panel4.Visible = True
            Panel8.Visible = False
            ReportViewer1.Visible = True

            LedgerMainTBLDataGridView.Visible = False
            Dim myPath As String
            myPath = My.Application.Info.DirectoryPath
            Dim fpath As String
            Dim str As String
            fpath = myPath & "\StandardStatement.dll"
            str = fpath
            ' The file is deleted first, so opening it in append mode afterwards leaves only the
            ' current template name in it.
            If (System.IO.File.Exists(str)) Then
                System.IO.File.Delete(str)
            End If
            Dim reader As System.IO.StreamWriter
            reader = My.Computer.FileSystem.OpenTextFileWriter(fpath, True)


            reader.WriteLine(TemplateCmb.Text)
            reader.Close()

            ' The report path is built from the template name typed or selected in TemplateCmb,
            ' under the application's Templates\Reports\StatementOfAccountsStd folder.
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\StatementOfAccountsStd\" & TemplateCmb.Text & ".rdlc"

            ReportViewer1.Visible = True
            LedgerMainTBLDataGridView.Visible = False

            ReportViewer1.Dock = DockStyle.Fill

            CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

            RptTittleTextBox1.Text = MoveLbl.Text & " (Head : " & AccountNameLBL.Text & ")"
            RptDateFrmAndToTextBox1.Text = StartDate.Text & " To " & EndDate.Text

            RptBranchTextBox1.Text = BranchCombo.Text
            OpeningBalanceTextBox1.Text = OpBal.Text

            ' Validate and EndEdit push the title, date, branch and opening-balance text boxes
            ' into the bound row before the adapter saves it.
            Validate()
            ReportTittleBindingSource.EndEdit()
            ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
            ' The title filter is applied again after the update, before the report reads the
            ' data.
            ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

            ReportViewer1.RefreshReport()


        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MoreTemplate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs one permission check: it filters the main frame's permission rows to this user group
    ''' and voucher, and closes the form if the current row's third column is "Block". The timer is
    ''' then disabled, so the check does not run again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UsergroupLBL.Text & "'and PVoucher ='Statement Of Accounts'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Close()
            SqlConnection.ClearAllPools()
        End If
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Selecting all branches disables the branch selector. The reconciliation check above also
    ''' reads AllCheck to decide whether to filter by branch.
    ''' </summary>
    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged

        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The toolstrip fill buttons below pass their text boxes' contents, as typed, to the matching
    ''' table-adapter query. Each one reloads LedgerMainTBL in the dataset and shows any error
    ''' message instead of throwing.
    ''' </summary>
    Private Sub FillByLedLedgerNameStatementToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameStatementToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameStatement(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedgerToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedgerToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedger(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox1.Text, Me.LedBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedDateToolStripButton.Click
        Try
            ' The two date arguments are passed as raw text, so the adapter's own conversion
            ' decides how they are read.
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox2.Text, Me.LedBranchToolStripTextBox1.Text, Me.LedDateToolStripTextBox.Text, Me.LedDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedLedgerNameLedDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedDateRangeToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, Me.LedLedgerNameToolStripTextBox3.Text, Me.LedDateToolStripTextBox1.Text, Me.LedDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
End Namespace
