''' <summary>
''' A form for listing, adding, editing and deleting rows of the CusTAndC table in a typed dataset,
''' and for dragging the window by the MoveLbl control. On load, and after each save or delete, the
''' table adapter takes its connection string from the text of Form1.DTConText and refills the
''' table, so the grid matches the database. Every write follows the same order: Validate commits
''' the focused control, EndEdit pushes pending binding-source edits into the dataset, and UpdateAll
''' sends the dataset's changes to the database. Adding and editing terms are handed to the NewTerms
''' and EditTerms forms, which open as MDI children of MdiMainFrm.
''' </summary>
Public Class TearmsAndConditionsCustomFrm
    ''' <summary>
    ''' Set while the mouse button is held on MoveLbl; MouseMove only moves the form while it is
    ''' True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal offset from the form's left edge to the cursor, captured on MouseDown.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the offset keeps the grab point under the cursor. For example, with Left
            ' at 100 and the cursor at 130, mousex is 30; when the cursor moves to 200, Left
            ' becomes 170.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TearmsAndConditionsCustomFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
    End Sub

    Private Sub TearmsAndConditionsCustomFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' On each activation, the shape is stretched to the form's current size and placed at its
        ' origin.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub CusTAndCBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CusTAndCBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        CusTAndCBindingSource.AddNew()
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' If either field is empty, the save stops before anything is written to the database.
        If TandCNameTextBox.Text = "" Or CusTandCTextBox.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Reloading after UpdateAll makes the grid show the rows as they are stored.
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' BindingSource.RemoveCurrent throws when there are no items, so an empty list exits
        ' early.
        If CusTAndCBindingSource.Count = 0 Then Exit Sub
        CusTAndCBindingSource.RemoveCurrent()
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
    End Sub

    Private Sub TandCNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles TandCNameTextBox.TextChanged
        ' Each assignment to Text can raise TextChanged again; the nested call stops because the
        ' removed characters are already gone.
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("""", "")
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("'", "")
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("!", "")
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("%", "")
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("*", "")
        TandCNameTextBox.Text = TandCNameTextBox.Text.Replace("`", "")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        NewTerms.MdiParent = MdiMainFrm
        NewTerms.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' This uses the same guard and the same remove, save and reload sequence as
        ' DeleteBtn_Click.
        If CusTAndCBindingSource.Count = 0 Then Exit Sub
        Me.CusTAndCBindingSource.RemoveCurrent()
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        ' CurrentRow is Nothing when the grid has no rows, so reading Cells(0) would fail.
        If CusTAndCDataGridView.CurrentRow Is Nothing Then Exit Sub
        EditTerms.MdiParent = MdiMainFrm
        ' EditTerms receives the first column's value of the selected row, so it depends on the
        ' grid's column order.
        EditTerms.nametxt.Text = CusTAndCDataGridView.CurrentRow.Cells(0).Value

        EditTerms.Show()


    End Sub
End Class
