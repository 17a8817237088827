''' <summary>
''' Lists, adds, edits, deletes and searches notes in NotesTBL of DordaFenDBDataSet, with the
''' connection string taken from Form1's DTConText on load. The add, delete and update buttons each
''' run Validate, EndEdit and UpdateAll, then refill the table so the grid shows what the database
''' holds. Typing in SearchText2 rebuilds the binding source filter from the chosen search mode.
''' Timer1 checks once whether the current user's 'Business Notes' permission is Block and closes
''' the form if so. The form has no title-bar dragging of its own, so Panel2's mouse handlers move
''' it.
''' </summary>
Public Class NotesFrm
    'For Form Moving
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner, so dragging keeps that offset. For
        ' example, with the cursor at X 500 and Left 450, mousex is 50, and moving the cursor to
        ' 600 sets Left to 550.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub NotesTBLBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles NotesTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.NotesTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub NotesFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.NotesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.NotesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.NotesTBL)
        ItemSearchModeComboBox.Text = "By Tittle"
    End Sub


    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Please Fill Compleatly")
        Else
            ' AddNew makes the new row the current item, so the bound text boxes below write into
            ' that row.
            SelectNewRow(NotesTBLDataGridView, Me.NotesTBLBindingSource.AddNew())
            NoteBranchTextBox.Text = MdiMainFrm.branchlbl.Text
            NoteHeadTextBox.Text = TextBox1.Text
            NoteDescriptionTextBox.Text = TextBox2.Text
            Me.Validate()
            Me.NotesTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            Panel1.Visible = False
            Me.NotesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.NotesTBL)
        End If
    End Sub


    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Panel1.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Panel1.Visible = False
    End Sub

    Private Sub DelBtn_Click(sender As Object, e As EventArgs) Handles DelBtn.Click
        ' With no rows or no current row there is nothing to remove, and RemoveCurrent would
        ' throw.
        If NotesTBLBindingSource.Count = 0 OrElse NotesTBLBindingSource.Position < 0 Then Exit Sub
        NotesTBLBindingSource.RemoveCurrent()

        Me.Validate()
        Me.NotesTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.NotesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.NotesTBL)
    End Sub


    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' If setting the filter raises an error, the handler jumps to the end and the previous
        ' filter stays in effect.
        On Error GoTo L0
        ' These strings must match the search mode text exactly, including the "By Tittle"
        ' spelling set in Load. Any other text leaves the filter unchanged.
        If ItemSearchModeComboBox.Text = "By Tittle" Then
            NotesTBLBindingSource.Filter = "NoteHead Like '%" & SearchText2.Text & "%'"
        End If

        If ItemSearchModeComboBox.Text = "By Notes" Then
            NotesTBLBindingSource.Filter = "NoteDescription Like '%" & SearchText2.Text & "%'"
        End If
L0:
    End Sub

    Private Sub NotesFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape to the form's current size each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()


    End Sub

    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Me.Validate()
        Me.NotesTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.NotesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.NotesTBL)
        MsgBox("Updated")

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo L0
        ' The filter narrows the main form's permission rows to this user and the 'Business Notes'
        ' voucher. The third cell of the current row then holds the permission that is compared
        ' with "Block".
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Business Notes'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then

            Me.Close()
        End If
L0:
        ' Reached on success and on error alike, so the permission check runs only once each time
        ' the timer is enabled.
        Me.Timer1.Enabled = False
    End Sub
End Class
