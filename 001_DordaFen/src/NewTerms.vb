''' <summary>
''' Form for adding a terms-and-conditions entry. On load it points the CusTAndC adapter at the
''' connection string in Form1.DTConText and fills the dataset. Saving copies Head and Conditions
''' into a new bound row, writes all changes, and refills TearmsAndConditionsCustomFrm's table
''' before closing. Dragging MoveLbl moves the window.
''' </summary>
Public Class NewTerms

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
        ' Records the cursor's screen offset from the form's corner so MouseMove keeps it
        ' constant; for example, cursor X 500 with Left 300 stores 200.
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

    Private Sub NewTerms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CusTAndCTableAdapter.Fill(Me.DordaFenDBDataSet.CusTAndC)

    End Sub

    Private Sub CusTAndCBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CusTAndCBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CusTAndCBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Or evaluates both sides; either box empty blocks the save and keeps the form open.
        If Head.Text = "" Or Conditions.Text = "" Then
            MsgBox("Please fill completely")
        Else
            CusTAndCBindingSource.AddNew()

            ' AddNew makes the new row current, so these bound text boxes write into it.
            TandCNameTextBox.Text = Head.Text
            CusTandCTextBox.Text = Conditions.Text


            Me.Validate()
            Me.CusTAndCBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)


            ' Refills the other form's table so it lists the row just saved.
            TearmsAndConditionsCustomFrm.CusTAndCTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TearmsAndConditionsCustomFrm.CusTAndCTableAdapter.Fill(TearmsAndConditionsCustomFrm.DordaFenDBDataSet.CusTAndC)

            Me.Close()
        End If

    End Sub

    Private Sub NewTerms_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub
End Class
