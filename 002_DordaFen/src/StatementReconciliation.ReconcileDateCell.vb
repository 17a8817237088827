' Provides a grid date cell whose editor is a DateTimePicker with a checkbox, where unchecked
' stands for "no date", and the button handler that marks every visible, not-yet-reconciled ledger
' row as reconciled. The handler works in a fixed order: commit pending grid edits, collect target
' rows, check that no earlier-period entries are open, update all targets in one transaction,
' commit, then copy the same changes into the bound rows and refresh totals. Both parts rely on
' the grid's column positions: 0 is status, 1 is reconciliation date, 7 is branch, 9 is ledger
' name and 16 is LedID.
Imports System.Data.SqlClient
Imports System.Globalization
Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid reads EditType to create this editor when a cell enters edit mode, and reads
    ''' ValueType to parse the editor's formatted text back into a Date.
    ''' </summary>
    Private Class ReconciliationDateCell
        Inherits DataGridViewTextBoxCell

        Public Sub New()
            MyBase.New()
        End Sub
        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(ReconciliationDateEditingControl)
            End Get
        End Property
        Public Overrides ReadOnly Property ValueType As Type
            Get
                Return GetType(Date)
            End Get
        End Property
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object,
                                                      ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            ' After the base setup, the grid's EditingControl is the
            ' ReconciliationDateEditingControl instance. It is loaded from the cell's raw Value
            ' rather than initialFormattedValue, so an empty or DBNull value opens the editor
            ' unchecked.
            Dim editingControl = CType(DataGridView.EditingControl, ReconciliationDateEditingControl)
            editingControl.SetDateValue(Value)
        End Sub
    End Class

    ''' <summary>
    ''' A DateTimePicker cannot hold an empty value, so its checkbox carries that state and the
    ''' formatted value is built from it.
    ''' </summary>
    Private Class ReconciliationDateEditingControl
        Inherits DateTimePicker
        Implements IDataGridViewEditingControl
        ''' <summary>
        ''' While this flag is set, OnValueChanged does not report changes to the grid, because the
        ''' value is being loaded by code and not typed by the user.
        ''' </summary>
        Private initializingDate As Boolean

        Public Sub New()
            MyBase.New()
            Format = DateTimePickerFormat.Short
            ShowCheckBox = True
        End Sub
        ''' <summary>
        ''' A missing value (Nothing, DBNull or an empty string) gives Value = Today and Checked =
        ''' False, which formats as an empty string. Any other value must convert with
        ''' Convert.ToDateTime or an exception is raised. Finally clears the flag even if that
        ''' conversion throws.
        ''' </summary>
        Public Sub SetDateValue(ByVal cellValue As Object)
            initializingDate = True
            Try
                Dim hasDate = cellValue IsNot Nothing AndAlso Not IsDBNull(cellValue) AndAlso
                              Convert.ToString(cellValue) <> String.Empty
                Value = If(hasDate, Convert.ToDateTime(cellValue), Date.Today)
                Checked = hasDate
                ' A freshly loaded editor is not counted as modified, so simply opening and
                ' leaving a cell does not dirty the row.
                EditingControlValueChanged = False
            Finally
                initializingDate = False
            End Try
        End Sub
        ''' <summary>
        ''' When checked, returns the short date in the current culture; when unchecked, returns an
        ''' empty string. The setter goes through SetDateValue, so assigning the property does not
        ''' mark the cell changed.
        ''' </summary>
        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return If(Checked, Value.ToString("d", CultureInfo.CurrentCulture), String.Empty)
            End Get
            Set(ByVal value As Object)
                SetDateValue(value)
            End Set
        End Property
        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As _
            Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return EditingControlFormattedValue
        End Function
        ''' <summary>
        ''' Only the font and the calendar drop-down colours are taken from the cell style; the text
        ''' box part keeps its own colours.
        ''' </summary>
        Public Sub ApplyCellStyleToEditingControl(ByVal style As DataGridViewCellStyle) Implements _
            IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = style.Font
            CalendarForeColor = style.ForeColor
            CalendarMonthBackground = style.BackColor
        End Sub

        ''' <summary>
        ''' These three are plain storage that the grid assigns and reads while the cell is being
        ''' edited.
        ''' </summary>
        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public ReadOnly Property EditingPanelCursor As Windows.Forms.Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Windows.Forms.Cursors.Default
            End Get
        End Property
        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements _
            IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The listed keys move between date parts, toggle the checkbox (Space) or open the
        ''' calendar (F4), so the picker always keeps them. Any other key stays with the picker only
        ''' if the grid does not want it.
        ''' </summary>
        Public Function EditingControlWantsInputKey(ByVal keyData As Keys,
                                                    ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Space, Keys.Down, Keys.Up, Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp, Keys.F4
                    Return True

                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            ' NOTHING IMPLEMENTED
        End Sub
        ''' <summary>
        ''' A user change sets EditingControlValueChanged and tells the grid the cell is dirty so
        ''' the new date gets committed. Changes made inside SetDateValue return early and are not
        ''' reported.
        ''' </summary>
        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            If initializingDate Then
                Return
            End If
            EditingControlValueChanged = True
            If EditingControlDataGridView IsNot Nothing Then
                EditingControlDataGridView.NotifyCurrentCellDirty(True)
            End If
        End Sub
    End Class


    Private Sub ReconcleAllBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ReconcleAllBtn.Click
        ' Nothing happens unless the actual bank statement balance check passes.
        If Not RequireActualBankStatementBalance() Then Return

        ' The button is disabled to stop a second run during the database work; the outer Finally
        ' re-enables it on every exit, including the early Returns.
        ReconcleAllBtn.Enabled = False
        Try
            ' If the grid cannot commit the current cell edit, for example because validation
            ' fails, the handler stops. Otherwise the binding source pushes the edit into its data
            ' row before the rows are read.
            If Not LedgerMainTBLDataGridView.EndEdit() Then Return
            LedgerMainTBLBindingSource.EndEdit()

            ' Each tuple holds the grid row, its bound DataRowView (Nothing when the row is
            ' unbound) and whether the reconciliation date must be filled in.
            Dim targets As New List(Of Tuple(Of DataGridViewRow, DataRowView, Boolean))
            For Each statementRow As DataGridViewRow In LedgerMainTBLDataGridView.Rows
                ' Skips the new-row placeholder, rows hidden by filtering and rows whose status
                ' already reads "Reconciled" in any letter case.
                If statementRow.IsNewRow OrElse Not statementRow.Visible OrElse
                   String.Equals(Convert.ToString(statementRow.Cells(0).Value), "Reconciled",
                                 StringComparison.OrdinalIgnoreCase) Then
                    Continue For
                End If
                ' Column 16 holds the LedID used in the UPDATE. A missing id aborts before any
                ' database work and is reported by the outer Catch.
                If statementRow.Cells(16).Value Is Nothing OrElse
                   IsDBNull(statementRow.Cells(16).Value) Then
                    Throw New InvalidOperationException(
                        "A displayed ledger entry could not be identified.")
                End If

                Dim currentReconDateValue = statementRow.Cells(1).Value
                ' An existing reconciliation date is kept and only blank ones are filled. A row
                ' that already has a date gets False here, so the UPDATE's CASE leaves its
                ' LedReconDate unchanged.
                Dim fillReconDate = currentReconDateValue Is Nothing OrElse
                                    IsDBNull(currentReconDateValue) OrElse
                                    String.IsNullOrWhiteSpace(Convert.ToString(currentReconDateValue))
                targets.Add(Tuple.Create(statementRow, TryCast(statementRow.DataBoundItem, DataRowView),
                                         fillReconDate))
            Next

            If targets.Count = 0 Then Return

            ' These values are read once, so every target receives the same date and period start.
            Dim reconDate = StatementDT.Value
            Dim periodStart As Date = StartDate.Value.Date
            Dim includeAllBranches = AllCheck.Checked

            Using sqlcon As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                sqlcon.Open()
                Using transaction = sqlcon.BeginTransaction()
                    ' Each ledger and branch pair is checked only once. With all branches
                    ' included, the branch is an empty string, so three rows of one ledger in
                    ' different branches cause a single query.
                    Dim validatedTargets As New HashSet(Of Tuple(Of String, String))
                    For Each target In targets
                        Dim targetLedger = Convert.ToString(target.Item1.Cells(9).Value)
                        Dim targetBranch = If(includeAllBranches, String.Empty,
                                              Convert.ToString(target.Item1.Cells(7).Value))
                        If Not validatedTargets.Add(Tuple.Create(targetLedger, targetBranch)) Then Continue For

                        ' Finds any earlier entry of the same ledger that is not reconciled. A
                        ' NULL status is tested explicitly because a comparison with <> does not
                        ' match NULL.
                        Dim gapSql = "SELECT TOP (1) 1 FROM LedgerMainTBL " &
                                     "WHERE LedLedgerName = @LedgerName AND LedDate < @PeriodStart " &
                                     "AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')"
                        If Not includeAllBranches Then gapSql &= " AND LedBranch = @Branch"
                        Using gapCommand As New SqlClient.SqlCommand(gapSql, sqlcon, transaction)
                            gapCommand.Parameters.AddWithValue("@LedgerName", targetLedger)
                            gapCommand.Parameters.Add("@PeriodStart", SqlDbType.DateTime).Value = periodStart
                            If Not includeAllBranches Then gapCommand.Parameters.AddWithValue("@Branch", targetBranch)
                            If gapCommand.ExecuteScalar() IsNot Nothing Then
                                ' No rows have been updated at this point. The rollback ends the
                                ' transaction, the user is warned and the Finally still re-enables
                                ' the button.
                                transaction.Rollback()
                                MessageBox.Show(
                                    "Previous-period reconciliation is incomplete. There are unreconciled entries before " &
                                    periodStart.ToShortDateString() & " for this account. Please select the earlier period and " &
                                    "reconcile all outstanding entries before continuing with the current period.",
                                    "Previous Period Reconciliation Required", MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)
                                Return
                            End If
                        End Using
                    Next

                    ' One command is reused for every row; only @FillReconDate and @LedID change
                    ' between executions.
                    Using statementCommand As New SqlClient.SqlCommand(
                        "UPDATE LedgerMainTBL SET LedReconStatus = @LedReconStatus, " &
                        "LedReconDate = CASE WHEN @FillReconDate = 1 THEN @LedReconDate ELSE LedReconDate END " &
                        "WHERE LedID = @LedID", sqlcon, transaction)
                        statementCommand.Parameters.Add("@LedReconStatus", SqlDbType.NVarChar, 50).Value = "Reconciled"
                        statementCommand.Parameters.Add("@LedReconDate", SqlDbType.DateTime).Value = reconDate
                        statementCommand.Parameters.Add("@FillReconDate", SqlDbType.Bit)
                        statementCommand.Parameters.Add("@LedID", SqlDbType.Int)
                        For Each target In targets
                            statementCommand.Parameters("@FillReconDate").Value = target.Item3
                            statementCommand.Parameters("@LedID").Value =
                                Convert.ToInt32(target.Item1.Cells(16).Value)
                            ' If a LedID no longer exists, the exception leaves the Using blocks
                            ' without Commit, and disposing an uncommitted transaction rolls back
                            ' the rows already updated, which matches the message.
                            If statementCommand.ExecuteNonQuery() = 0 Then
                                Throw New InvalidOperationException(
                                    "A displayed ledger entry could not be found. No entries were reconciled.")
                            End If
                        Next
                    End Using

                    ' The commit happens only after every target has been updated, so the batch is
                    ' all or nothing.
                    transaction.Commit()
                End Using
            End Using

            ' List-change events are muted while several rows are edited, so the grid does not
            ' redraw once per row. The earlier setting is restored afterwards, with a single reset
            ' only if events were on before.
            Dim raiseListChanged = LedgerMainTBLBindingSource.RaiseListChangedEvents
            LedgerMainTBLBindingSource.RaiseListChangedEvents = False
            Try
                For Each target In targets
                    ' Bound rows are changed through their DataRowView so the underlying table
                    ' matches the database; unbound rows have their cells set directly.
                    If target.Item2 IsNot Nothing Then
                        target.Item2.BeginEdit()
                        target.Item2("LedReconStatus") = "Reconciled"
                        If target.Item3 Then target.Item2("LedReconDate") = reconDate
                        target.Item2.EndEdit()
                    Else
                        target.Item1.Cells(0).Value = "Reconciled"
                        If target.Item3 Then target.Item1.Cells(1).Value = reconDate
                    End If
                Next
            Finally
                LedgerMainTBLBindingSource.RaiseListChangedEvents = raiseListChanged
                If raiseListChanged Then LedgerMainTBLBindingSource.ResetBindings(False)
            End Try
            ' Totals are refreshed only after the local rows show the committed status.
            RequestReconciliationTotalsRefresh()
        Catch ex As Exception
            MessageBox.Show("Unable to reconcile the displayed entries: " & ex.Message, "Standard Statement",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ReconcleAllBtn.Enabled = True
        End Try
    End Sub


    Private Sub Panel11_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
        Handles Panel11.Paint

    End Sub

End Class

End Namespace
