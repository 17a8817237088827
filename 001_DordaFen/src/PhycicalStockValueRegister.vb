''' <summary>
''' Form for viewing and adding physical inventory register rows, with a label that drags the
''' window. On load, the branch and register table adapters take their connection string from a text
''' box on Form1 and fill the dataset. Each save path validates, ends the binding edit and sends
''' every dataset change through the table adapter manager. Adding a record shows an entry panel,
''' copies its fields into a new grid row, saves and hides the panel. Deleting proceeds only while
''' that panel is hidden.
''' </summary>
Public Class PhycicalStockValueRegister

    ''' <summary>
    ''' Drag is true only between MouseDown and MouseUp on the label.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' The mousex and mousey fields hold the cursor's offset from the form's top-left corner, so
    ''' the form keeps that offset while moving.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            ' For example, if the label was pressed 30 px right of and 10 px below the form's
            ' corner, a cursor at (500, 200) puts the form at Left 470, Top 190.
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

    Private Sub PhysicalInventoryRegisterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PhysicalInventoryRegisterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.PhysicalInventoryRegisterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub PhycicalStockValueRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is replaced before its Fill, so both tables load from
        ' the connection given in Form1's text box.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.PhysicalInventoryRegisterTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PhysicalInventoryRegisterTableAdapter.Fill(Me.DordaFenDBDataSet.PhysicalInventoryRegister)

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Panel1.Visible = False
        Me.Close()
    End Sub

    Private Sub SaveNew_Click(sender As Object, e As EventArgs) Handles SaveNew.Click
        Me.PhysicalInventoryRegisterBindingSource.AddNew()
        ' AddNew makes the new row current, so CurrentRow is that blank row. Cells are written by
        ' position, so indexes 0 to 4 must follow the grid's column order.
        Me.PhysicalInventoryRegisterDataGridView.CurrentRow.Cells(0).Value = TittleTxt.Text
        Me.PhysicalInventoryRegisterDataGridView.CurrentRow.Cells(1).Value = DescriptionTxt.Text
        Me.PhysicalInventoryRegisterDataGridView.CurrentRow.Cells(2).Value = OpeningStockAmt.Text
        Me.PhysicalInventoryRegisterDataGridView.CurrentRow.Cells(3).Value = ClossingStockAmt.Text
        Me.PhysicalInventoryRegisterDataGridView.CurrentRow.Cells(4).Value = BranchCmb.Text
        Me.Validate()
        Me.PhysicalInventoryRegisterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Panel1.Visible = False
    End Sub

    Private Sub PhycicalStockValueRegister_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs each time the form becomes active, stretching the shape to the form's current size
        ' from the origin so it follows any resize.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        Panel1.Visible = True
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If Panel1.Visible = False Then
            Select Case MsgBox("Do You Want To Delete This Category ?", MsgBoxStyle.YesNoCancel, "Message")
                Case MsgBoxResult.Yes
                    ' Current is Nothing when the list is empty, so nothing is removed or saved.
                    ' Only Yes acts, while No and Cancel do nothing.
                    If Me.PhysicalInventoryRegisterBindingSource.Current IsNot Nothing Then
                        Me.PhysicalInventoryRegisterBindingSource.RemoveCurrent()
                        Me.Validate()
                        Me.PhysicalInventoryRegisterBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                    End If
                Case MsgBoxResult.Cancel

                Case MsgBoxResult.No

            End Select
        Else
            MsgBox("Please selet.")
        End If
    End Sub
End Class
