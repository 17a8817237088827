''' <summary>
''' Lets the user edit payroll employee rows and keeps them in step with ledger heads whose type is
''' Employee. On load, both table adapters take their connection string from a text box on Form1 and
''' fill the shared dataset, and the ledger list is then filtered to employee heads. The sync
''' routine walks that filtered list, adds and saves an employee row for each name with no match,
''' then closes the form. The timer starts the sync when the employee grid has fewer rows than the
''' ledger grid. A label serves as a drag handle for moving the window.
''' </summary>
Public Class PREmployeeFRM

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner so MouseMove keeps that point under
        ' the cursor; a form at Left 100 with the cursor at X 130 gives mousex 30.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub PREmployeeTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PREmployeeTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the dataset before UpdateAll writes
        ' every changed table.
        Me.Validate()
        Me.PREmployeeTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub PREmployeeFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.PREmployeeTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PREmployeeTBLTableAdapter.Fill(Me.DordaFenDBDataSet.PREmployeeTBL)

        ' This filter decides which rows LedgerHeadTblDataGridView shows, and both the sync loop
        ' and the timer count those rows.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim x, y As Integer
        ' With y set one above RowCount, the loop below runs exactly RowCount times, once per
        ' visible ledger row.
        y = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        For x = 1 To Val(y) - 1
            ' Doubling apostrophes keeps names such as O'Neil valid in the filter string; the
            ' bound name text box is empty when no employee row matches.
            PREmployeeTBLBindingSource.Filter = "PREmployeeName ='" & Replace("" & LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value, "'", "''") & "'"

            If PREmployeeNameTextBox.Text = "" Then
                ' The new row takes the ledger name plus fixed values in columns 1 to 3 and is
                ' saved at once, inside the loop.
                PREmployeeTBLBindingSource.AddNew()
                PREmployeeTBLDataGridView.CurrentRow.Cells(0).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                PREmployeeTBLDataGridView.CurrentRow.Cells(1).Value = "jhkjhkjklj212154yuiuouio"
                PREmployeeTBLDataGridView.CurrentRow.Cells(2).Value = "9"
                PREmployeeTBLDataGridView.CurrentRow.Cells(3).Value = "1"
                Me.Validate()
                Me.PREmployeeTBLBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            End If

            LedgerHeadTblBindingSource.MoveNext()
        Next
        LedgerHeadTblBindingSource.MoveFirst()
        ' The form closes after syncing, so the user must reopen it to load the updated rows.
        Me.Close()
        MsgBox("Synchronizing Employees. Open Again..")
    End Sub

    Private Sub PREmployeeFRM_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Resizes the rectangle to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs once, 3 seconds after opening, because the timer then disables itself. It syncs
        ' only when the employee grid has fewer rows than the Employee-filtered ledger grid.
        If PREmployeeTBLDataGridView.RowCount < LedgerHeadTblDataGridView.RowCount Then
            Button1_Click(sender, e)
        End If
        Timer1.Enabled = False
    End Sub
End Class
