' A window for editing branch header records, which also moves when the MoveLbl label is dragged.
' On load it takes the database connection string from a text box on Form1 and fills
' BranchHeadTbl. Both save handlers commit pending edits through TableAdapterManager. SaveAndNew
' also confirms the save and closes the window.
Namespace Global.DordaFen
Public Class BranchActiveFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Acts only between MouseDown and MouseUp, and subtracting the stored offset keeps the
            ' grab point under the cursor.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Records where the cursor sits inside the form, e.g. cursor X 500 with form Left 420
        ' gives mousex 80.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the control being edited into the dataset first; otherwise
        ' UpdateAll would miss that change.
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BranchActiveFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill runs.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
    End Sub

    Private Sub BranchActiveFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resizes the shape to cover the whole form on every activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
        Me.Close()
    End Sub
End Class
End Namespace
