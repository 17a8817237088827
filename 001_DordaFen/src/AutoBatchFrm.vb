''' <summary>
''' A form edits the BatchAutoGen table. On load it points its table adapter at the connection
''' string typed into a text box on Form1, then fills the dataset. Both save actions validate,
''' commit the pending binding edit and write all dataset changes back through the table adapter
''' manager. Dragging MoveLbl moves the window by the grab offset captured on mouse-down, and each
''' activation stretches a rectangle shape over the whole form.
''' </summary>
Public Class AutoBatchFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The cursor's offset from the form's corner keeps the grab point fixed while moving; a
        ' cursor at X 500 with Left 300 stores 200.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub AutoBatchFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill so rows load from the connection given on
        ' Form1.
        Me.BatchAutoGenTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchAutoGenTableAdapter.Fill(Me.DordaFenDBDataSet.BatchAutoGen)
    End Sub
    Private Sub AutoBatchFrm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub
    Private Sub BatchAutoGenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchAutoGenBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the row being edited into the dataset so UpdateAll includes it.
        Me.BatchAutoGenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        Me.BatchAutoGenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' TopMost is lifted so the message box can show above this form, then restored.
        Me.TopMost = False
        MsgBox("Saved")
        Me.TopMost = True
        Me.Activate()
        Me.Close()
    End Sub
End Class
