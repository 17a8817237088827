' Loads category head rows into a grid sorted by its second column, lets the user drag the window
' by a label, and writes edits back to the database. Both save handlers commit pending grid edits
' first and then push every changed table through the adapter manager.
Namespace Global.DordaFen
Public Class CategorySettingsFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner, e.g. cursor X 500 with Left 300 gives
        ' 200, so the grabbed point stays under the cursor while moving.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub CategoryHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Without Validate and EndEdit, the row still being edited would not reach the dataset and
        ' UpdateAll would skip it.
        Me.CategoryHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CategorySettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string comes from Form1's text box and must be set before Fill runs.
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        CategoryHeadDataGridView.Sort(Me.CategoryHeadDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub CategorySettingsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Resizes the shape to the form's full size on each activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        Me.Validate()
        Me.CategoryHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub
End Class
End Namespace
