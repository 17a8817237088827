''' <summary>
''' Lets the user pick a ledger head row and edit its two fields (columns 1 and 2) in a pop-up
''' panel, then save the change to the database. On load, the grid is filled from the table adapter
''' using the connection string held in Form1.DTConText, filtered by "CashOrBank". Double-clicking a
''' row copies its values into ComboBox1 and DateTimePicker1 and shows Panel1. ViewReport writes
''' them back and saves through TableAdapterManager. Panel2 acts as a drag handle for moving the
''' window.
''' </summary>
Public Class StatementLockFrm

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        ' The grab offset from MouseDown keeps the same point under the cursor. For example, with
        ' the cursor at X 500 and Left 420, mousex is 80; moving the cursor to 530 sets Left to
        ' 450.
        If drag Then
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
        ' Ending the drag here makes later MouseMove events leave the window where it is.
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' These fields are shared state between the three Panel2 mouse handlers.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any edit still in progress into the dataset, so UpdateAll
        ' also saves it.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StatementLockFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before the first fill so the query runs against that
        ' database.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, "CashOrBank")

    End Sub

    Private Sub FillByLedAccountSpecificToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedAccountSpecificToolStripButton.Click
        Try
            ' Refills the grid using the typed value as the filter; any exception is shown in a
            ' message box instead of propagating.
            Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LedAccountSpecificToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' The cells are written before EndEdit so the change is part of the save.
        Me.LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = ComboBox1.Text
        Me.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = DateTimePicker1.Value

        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Updated")
        Panel1.Visible = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub StatementLockFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Resizes the shape to cover the whole form each time it is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellContentClick
    End Sub

    Private Sub LedgerHeadTblDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerHeadTblDataGridView.DoubleClick
        Panel1.Visible = True
        ' If either cell cannot be assigned to its control, the remaining assignments are skipped
        ' and the panel stays open.
        On Error GoTo L0
        ComboBox1.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value

        DateTimePicker1.Value = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
L0:

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Hides the panel without writing anything back to the row.
        Panel1.Visible = False
    End Sub
End Class
