''' <summary>
''' A movable, borderless window for giving ledgers a share of a budget and comparing each share
''' with ledger activity. On load it loads budgets, budget assignments, ledger heads and ledger
''' entries into one dataset and narrows budgets to the branch named on MdiMainFrm. Entering a
''' budget row filters its assignments, the search box lists ledgers to add, and the Show button
''' sums each assigned ledger's entries between the chosen dates into consumed and balance figures.
''' Several handlers save assignments through BudgetAssignTableAdapter and then total the assigned,
''' consumed and balance columns into three labels.
''' </summary>
Public Class BudgetAssign
    ''' <summary>
    ''' Set by MouseDown on Panel2 and cleared by MouseUp, so the window follows the cursor only
    ''' while the button is held.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal distance from the window's left edge to the cursor when the drag began.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Keeps the grab offset fixed; with Left 100 and cursor X 130, mousex is 30, so moving
            ' the cursor to X 200 puts Left at 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub BudgetMainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BudgetMainBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the pending edit into the dataset first; otherwise UpdateAll
        ' would not see it.
        Me.Validate()
        Me.BudgetMainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BudgetAssign_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every adapter takes its connection string from Form1 before any Fill, since Fill opens
        ' that connection.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BudgetAssignTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BudgetMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.BudgetAssignTableAdapter.Fill(Me.DordaFenDBDataSet.BudgetAssign)
        Me.BudgetMainTableAdapter.Fill(Me.DordaFenDBDataSet.BudgetMain)
        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)
        ItemSearchModeComboBox.Text = "Search By Name"
        ' FilterValue doubles any quote in the branch name so the filter literal stays well
        ' formed.
        BudgetMainBindingSource.Filter = "BudMainBranch = '" & FilterValue(MdiMainFrm.branchlbl.Text) & "'"

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' The ledger list is shown only while there is search text, so clearing the box hides it.
        If SearchText2.Text <> "" Then
            LedgerHeadTblDataGridView.Visible = True
        Else
            LedgerHeadTblDataGridView.Visible = False
        End If
        ' An error raised while setting a filter jumps to x, skipping the remaining checks and
        ' leaving the handler.
        On Error GoTo x
        If ItemSearchModeComboBox.Text = "Search By Name" Then
            LedgerHeadTblBindingSource.Filter = "LedName Like '%" + SearchText2.Text + "%'"
        End If
        If ItemSearchModeComboBox.Text = "Search By ID" Then
            LedgerHeadTblBindingSource.Filter = "LedgID Like '%" + SearchText2.Text + "%'"
        End If
        If ItemSearchModeComboBox.Text = "Search By Mob" Then
            LedgerHeadTblBindingSource.Filter = "LedMobNo Like '%" + SearchText2.Text + "%'"
        End If
x:

    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' Adding needs a ledger in the search list, because its first cell becomes the
        ' assignment's ledger.
        If LedgerHeadTblDataGridView.RowCount = "0" Then
            MsgBox("Please Select A Ledger")
            Return
        End If
        SelectNewRow(BudgetAssignDataGridView, BudgetAssignBindingSource.AddNew())
        ' Cells of the new row: 0 the budget, 1 the ledger, 2 to 4 assigned, consumed and balance
        ' starting at 0, 5 the branch.
        BudgetAssignDataGridView.CurrentRow.Cells(0).Value = BudgetMainDataGridView.CurrentRow.Cells(0).Value
        BudgetAssignDataGridView.CurrentRow.Cells(1).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        BudgetAssignDataGridView.CurrentRow.Cells(2).Value = 0
        BudgetAssignDataGridView.CurrentRow.Cells(3).Value = 0
        BudgetAssignDataGridView.CurrentRow.Cells(4).Value = 0
        BudgetAssignDataGridView.CurrentRow.Cells(5).Value = MdiMainFrm.branchlbl.Text
        SearchText2.Text = ""
        SearchText2.Focus()
        LedgerHeadTblDataGridView.Visible = False
        BudgetAssignDataGridView.Focus()
        ' Puts the cursor on the assigned amount, the only figure typed by hand.
        BudgetAssignDataGridView.CurrentCell = BudgetAssignDataGridView.CurrentRow.Cells(2)

    End Sub

    Private Sub BudgetMainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BudgetMainDataGridView.CellContentClick

    End Sub

    Private Sub BudgetMainDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles BudgetMainDataGridView.CellEnter
        ' Runs whenever a budget cell is entered, so the assignment grid always matches the budget
        ' under the cursor.
        Me.BudgetAssignBindingSource.Filter = "BudgetAssignName = '" & FilterValue(BudgetMainDataGridView.CurrentRow.Cells(0).Value) & "'and BudAssignBranch =" & "'" & FilterValue(MdiMainFrm.branchlbl.Text) & "'"
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        Me.BudgetAssignBindingSource.EndEdit()
        ' Only BudgetAssign rows are written here, unlike the navigator save, which updates every
        ' table.
        Me.BudgetAssignTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub LoadBtn_Click(sender As Object, e As EventArgs)



    End Sub

    Private Sub BudgetAssign_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Stretches the rectangle over the whole window each time it is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ShowBtn_Click(sender As Object, e As EventArgs) Handles ShowBtn.Click
        If BudgetMainDataGridView.RowCount = "0" Then
            MsgBox("Please Select A Budget.")
            Return
        End If
        ' Shows only assignments of the selected budget in the current branch, as when a budget
        ' cell is entered.
        BudgetAssignBindingSource.Filter = "BudgetAssignName = '" & FilterValue(BudgetMainDataGridView.CurrentRow.Cells(0).Value) & "'and BudAssignBranch =" & "'" & FilterValue(MdiMainFrm.branchlbl.Text) & "'"
        Dim RowCntr2 As Integer
        ' The loop runs while X is below RowCount + 1, which is once per row; 3 rows give X = 1,
        ' 2, 3.
        RowCntr2 = BudgetAssignDataGridView.RowCount + 1
        BudgetAssignBindingSource.MoveFirst()
        Dim X As Integer = 1
        While X < Val(RowCntr2)
            ' Restricts ledger entries to the current assignment's ledger, the branch and the
            ' picker dates, so the grid below holds only what that ledger used in the budget
            ' period.
            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & BudgetStartDTDateTimePicker.Text & "'and LedDate <='" & BudgetEndDTDateTimePicker.Text & "'and LedLedgerName ='" & FilterValue(BudgetAssignDataGridView.CurrentRow.Cells(1).Value) & "'and LedBranch =" & "'" & FilterValue(MdiMainFrm.branchlbl.Text) & "'"
            Dim Destr01 As String = 0
            ' Sums column 8 of the filtered entries; column 9 is summed next and subtracted from
            ' it.
            For I As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                Destr01 = Destr01 + LedgerMainTBLDataGridView.Rows(I).Cells(8).Value
            Next
            Dim DestrDR As String = Destr01
            Dim DestrO2 As String = 0
            For I As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                DestrO2 = DestrO2 + LedgerMainTBLDataGridView.Rows(I).Cells(9).Value
            Next
            Dim DestrCr As String = DestrO2
            BudgetAssignDataGridView.CurrentRow.Cells(3).Value = Val(DestrDR) - Val(DestrCr)
            ' Balance is assigned minus consumed: assigned 5000, column 8 total 3200 and column 9
            ' total 200 give consumed 3000 and balance 2000.
            BudgetAssignDataGridView.CurrentRow.Cells(4).Value = Val(BudgetAssignDataGridView.CurrentRow.Cells(2).Value) - Val(BudgetAssignDataGridView.CurrentRow.Cells(3).Value)
            ' Moving the binding source also moves the grid's current row, which the next pass
            ' reads.
            BudgetAssignBindingSource.MoveNext()
            X = X + 1
        End While
        BudgetAssignBindingSource.MoveFirst()

        ' The recomputed consumed and balance values are saved before the totals are shown.
        Me.Validate()
        Me.BudgetAssignBindingSource.EndEdit()
        Me.BudgetAssignTableAdapter.Update(Me.DordaFenDBDataSet)

        Dim DestrA As String = 0
        ' Each of the three loops totals one column over all visible assignment rows; AssignedTot,
        ' ConsumedTot and BalanceTot receive cells 2, 3 and 4.
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrA = DestrA + BudgetAssignDataGridView.Rows(I).Cells(2).Value
        Next
        AssignedTot.Text = DestrA
        Dim DestrC As String = 0
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrC = DestrC + BudgetAssignDataGridView.Rows(I).Cells(3).Value
        Next
        ConsumedTot.Text = DestrC
        Dim DestrB As String = 0
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrB = DestrB + BudgetAssignDataGridView.Rows(I).Cells(4).Value
        Next
        BalanceTot.Text = DestrB
    End Sub

    Private Sub BudgetAssign_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up or Down moves focus into the ledger list so its rows can be picked from the keyboard.
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If

        ' Enter adds the selected ledger only while the list is shown and not empty, as AddBtn
        ' does.
        If LedgerHeadTblDataGridView.Visible And LedgerHeadTblDataGridView.RowCount <> "0" And e.KeyCode = Keys.Enter Then
            AddBtn_Click(sender, e)
        End If
    End Sub

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub BudgetAssignDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BudgetAssignDataGridView.CellContentClick

    End Sub

    Private Sub BudgetAssignDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles BudgetAssignDataGridView.CellEnter
        ' Records the column being entered so CellEndEdit can tell which column was edited.
        CellNoTxt.Text = BudgetAssignDataGridView.CurrentCell.ColumnIndex
    End Sub

    Private Sub BudgetAssignDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles BudgetAssignDataGridView.CellEndEdit
        ' Totals are refreshed only after editing column 2, the assigned amount; focus then
        ' returns to the search box for the next ledger.
        If CellNoTxt.Text = "2" Then
            SearchText2.Focus()

            Dim DestrA As String = 0
            For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
                DestrA = DestrA + BudgetAssignDataGridView.Rows(I).Cells(2).Value
            Next
            AssignedTot.Text = DestrA
            Dim DestrC As String = 0
            For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
                DestrC = DestrC + BudgetAssignDataGridView.Rows(I).Cells(3).Value
            Next
            ConsumedTot.Text = DestrC
            Dim DestrB As String = 0
            For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
                DestrB = DestrB + BudgetAssignDataGridView.Rows(I).Cells(4).Value
            Next
            BalanceTot.Text = DestrB
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Removes the row from the dataset only; the database changes at the next save.
        BudgetAssignBindingSource.RemoveCurrent()

        Dim DestrA As String = 0
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrA = DestrA + BudgetAssignDataGridView.Rows(I).Cells(2).Value
        Next
        AssignedTot.Text = DestrA
        Dim DestrC As String = 0
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrC = DestrC + BudgetAssignDataGridView.Rows(I).Cells(3).Value
        Next
        ConsumedTot.Text = DestrC
        Dim DestrB As String = 0
        For I As Integer = 0 To BudgetAssignDataGridView.RowCount - 1
            DestrB = DestrB + BudgetAssignDataGridView.Rows(I).Cells(4).Value
        Next
        BalanceTot.Text = DestrB
    End Sub

    Private Sub CreateBudgetBtn_Click(sender As Object, e As EventArgs) Handles CreateBudgetBtn.Click
        BudgetHead.MdiParent = MdiMainFrm
        BudgetHead.Show()

    End Sub

    Private Sub BudgetAssignDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles BudgetAssignDataGridView.DoubleClick
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        ' Opens the ledger report for the double-clicked assignment's ledger over the budget's
        ' date range.
        AccountHeadRptFrm.LrdSrchTxt.Text = BudgetAssignDataGridView.CurrentRow.Cells(1).Value
        AccountHeadRptFrm.StartDate.Value = BudgetStartDTDateTimePicker.Value
        AccountHeadRptFrm.EndDate.Value = BudgetEndDTDateTimePicker.Value
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        ' Pending assignment edits are saved first, before the print form is shown.
        Me.Validate()
        Me.BudgetAssignBindingSource.EndEdit()
        Me.BudgetAssignTableAdapter.Update(Me.DordaFenDBDataSet)

        BudgetPrintFrm.BudNameTxt.Text = BudgetMainDataGridView.CurrentRow.Cells(0).Value
        ' ShowDialog keeps this window blocked until the print form closes.
        BudgetPrintFrm.ShowDialog()
        Return
    End Sub

    Private Function FilterValue(ByVal value As Object) As String
        ' Doubles single quotes so a value can sit inside a quoted filter literal; O'Neil becomes
        ' O''Neil, and Nothing becomes an empty string.
        Return Convert.ToString(value).Replace("'", "''")
    End Function
End Class
