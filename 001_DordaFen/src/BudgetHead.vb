''' <summary>
''' Manages budget heads stored in the BudgetMain table of DordaFenDBDataSet. The load handler
''' points the table adapter at the connection string in Form1's text box before filling, and
''' saving, adding and deleting all push changes back through TableAdapterManager.UpdateAll. Adding
''' a budget fills a new grid row from the entry fields, then rebuilds the form's controls and
''' reloads them, and refreshes BudgetAssign when it is open. A budget is deleted only when no
''' BudgetAssign rows are found for it. Dragging Panel2 moves the window.
''' </summary>
Public Class BudgetHead
    ''' <summary>
    ''' Set on MouseDown and cleared on MouseUp; mousex and mousey hold the cursor's offset from the
    ''' form's top-left corner, captured at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Keeps the captured offset so the form follows the cursor: with Left 100 and cursor X 130,
    ''' mousex is 30, and moving the cursor to X 200 puts Left at 170.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub BudgetMainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BudgetMainBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.BudgetMainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BudgetHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, or the adapter queries with its default
        ' connection.
        Me.BudgetMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BudgetMainTableAdapter.Fill(Me.DordaFenDBDataSet.BudgetMain)

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' Only name and amount are required, so the description may be left empty.
        If BudName.Text = "" Or BudAmount.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If
        SelectNewRow(BudgetMainDataGridView, BudgetMainBindingSource.AddNew())
        ' Cells 1 to 6 are filled by position, so this order must match the grid's column order.
        BudgetMainDataGridView.CurrentRow.Cells(1).Value = BudName.Text
        BudgetMainDataGridView.CurrentRow.Cells(2).Value = BudDescription.Text
        BudgetMainDataGridView.CurrentRow.Cells(3).Value = BudStartDt.Value
        BudgetMainDataGridView.CurrentRow.Cells(4).Value = BudEndDt.Value
        BudgetMainDataGridView.CurrentRow.Cells(5).Value = BudAmount.Text
        BudgetMainDataGridView.CurrentRow.Cells(6).Value = MdiMainFrm.branchlbl.Text
        Me.Validate()
        Me.BudgetMainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
        ' The controls are copied into an array before Clear so that they can still be disposed
        ' after InitializeComponent builds new ones; the old components container is kept for the
        ' same reason.
        Dim oldControls(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(oldControls, 0)
        Dim oldComponents As System.ComponentModel.IContainer = components
        Me.Controls.Clear()
        InitializeComponent()
        For Each oldControl As Control In oldControls
            oldControl.Dispose()
        Next
        If oldComponents IsNot Nothing Then oldComponents.Dispose()
        ' The load handler is run again so the new controls get the connection string and the
        ' BudgetMain rows.
        BudgetHead_Load(e, e)
        ' An open BudgetAssign form is refilled so that it lists the new budget.
        If BudgetAssign.Visible = True Then
            BudgetAssign.BudgetMainTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            BudgetAssign.BudgetMainTableAdapter.Fill(BudgetAssign.DordaFenDBDataSet.BudgetMain)
        End If
        Exit Sub

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub BudgetHead_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape to the form's full size each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub FillByBudgetAssignNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBudgetAssignNameToolStripButton.Click
        Try
            Me.BudgetAssignTableAdapter.FillByBudgetAssignName(Me.DordaFenDBDataSet.BudgetAssign, Me.BudgetAssignNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        BudgetAssignTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        If BudgetMainDataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Looks up assignments using the first cell of the selected row in
        ' BudgetMainDataGridView1, then reads BudgetAssignDataGridView's row count after the fill.
        BudgetAssignTableAdapter.FillByBudgetAssignName(Me.DordaFenDBDataSet.BudgetAssign, BudgetMainDataGridView1.CurrentRow.Cells(0).Value)
        If BudgetAssignDataGridView.RowCount <> 0 Then
            MsgBox("There is assigned ledgers, Please remove assigned ledgers before delete.")
        Else
            BudgetMainBindingSource.RemoveCurrent()
            Me.Validate()
            Me.BudgetMainBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            MsgBox("Deleted")
            Me.Close()
        End If

    End Sub


End Class
