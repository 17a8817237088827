''' <summary>
''' Lets the user edit the ProjectLabelsTBL rows and move the window by dragging MoveLbl. On load,
''' the table adapter takes its connection string from Form1's DTConText text and fills the dataset.
''' Both save handlers validate the form, commit the pending row edit, then write all dataset
''' changes back through TableAdapterManager.
''' </summary>
Public Class LabelEditFrm
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's corner, so the grab point stays
    ''' fixed: grabbed 30 pixels right of Left, cursor at 500 gives Left 470.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ProjectLabelsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProjectLabelsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ProjectLabelsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LabelEditFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before Fill, so the read uses Form1's connection.
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        Me.Validate()
        ' EndEdit comes before UpdateAll, or the row still being edited is not saved.
        Me.ProjectLabelsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        Me.Close()
    End Sub
End Class
