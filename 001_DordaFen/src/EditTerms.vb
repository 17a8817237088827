''' <summary>
''' A form for editing rows of the CusTAndC table whose TandCName matches nametxt, connecting with
''' the connection string held in Form1.DTConText. Dragging MoveLbl moves the window, using the
''' offset from the cursor to the form that is recorded on mouse down. SaveBtn writes every dataset
''' change through TableAdapterManager, reloads TearmsAndConditionsCustomFrm's table so it shows the
''' saved rows, and then closes.
''' </summary>
Public Class EditTerms
    Dim drag As Boolean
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
        ' Storing the cursor's offset keeps the grip point fixed while dragging: a cursor X of 500
        ' with Left 420 gives 80, so MouseMove sets Left to the cursor X minus 80.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub EditTerms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
        ' Doubling quotes keeps a name like O'Neil inside the filter literal as 'O''Neil'.
        Me.CusTAndCBindingSource.Filter = "TandCName = '" + Me.nametxt.Text.Replace("'", "''") + "'"
    End Sub

    Private Sub CusTAndCBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CusTAndCBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub EditTerms_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The shape is stretched to the current form size so it frames the whole window.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' The refill runs after UpdateAll, so the other form reads the rows just saved.
        TearmsAndConditionsCustomFrm.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TearmsAndConditionsCustomFrm.CusTAndCTableAdapter.Fill(TearmsAndConditionsCustomFrm.DordaFenDBDataSet.CusTAndC)
        Me.Close()
    End Sub
End Class
