''' <summary>
''' A borderless dialog that deletes an item header only when no transactions use its item code. On
''' load it points the item table adapter at the connection string held in Form1's DTConText and
''' fills the item table. The delete button loads the transactions for the typed code, filters both
''' binding sources to that code, and refuses to delete when the transaction text box shows a value.
''' Dragging Panel2 moves the window by the grab offset saved on mouse down.
''' </summary>
Public Class Delete_Item

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Stores where the cursor sits inside the form. For example, with the cursor at X 500 and
        ' the form's left edge at 420, mousex is 80, so MouseMove keeps the grabbed point under
        ' the cursor.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Delete_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Cursor = Cursors.WaitCursor
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The transactions must be loaded before the filters are set, so the transaction binding
        ' has rows for this code when MItemCodeTextBox is checked.
        Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, ItemCodeEditTxt.Text)
        Cursor = Cursors.Default

        ' Doubling single quotes keeps a code such as O'Neil from ending the filter literal early.
        ' It becomes 'O''Neil'.
        Dim filterCode As String = ItemCodeEditTxt.Text.Replace("'", "''")
        Me.ItemHeadTblBindingSource.Filter = "ItemCode = '" & filterCode & "'"
        Me.TransactionsTBLBindingSource.Filter = "MItemCode = '" & filterCode & "'"
        ' A non-empty MItemCodeTextBox is taken to mean the item has transactions, so the delete
        ' is refused.
        If Me.MItemCodeTextBox.Text <> "" Then
            MsgBox("This Item connected with transactions. Cant delete.")
        Else
            Dim msg As MsgBoxResult
            msg = MsgBox("Do You Want To Delete ?", MsgBoxStyle.YesNoCancel, "Message")
            Select Case msg
                Case MsgBoxResult.Yes
                    ' Guards against a code with no matching item, since RemoveCurrent on an empty
                    ' binding source would throw.
                    If Me.ItemHeadTblBindingSource.Count = 0 Then
                        MsgBox("Item not found.")
                        Exit Sub
                    End If
                    Cursor = Cursors.WaitCursor
                    ' Only the current row of the filtered view is marked deleted. The Update call
                    ' then sends that deletion to the database.
                    Me.ItemHeadTblBindingSource.RemoveCurrent()
                    Me.Validate()
                    Me.ItemHeadTblBindingSource.EndEdit()
                    Me.ItemHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
                    Cursor = Cursors.Default
                    MsgBox("Successfully Deleted")
                    Me.Close()
                Case MsgBoxResult.Cancel

                Case MsgBoxResult.No

            End Select
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Delete_Item_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Sizes the rectangle to the whole form each time the form is activated, so it frames the
        ' form's current size.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub

    Private Sub FillByMItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMItemCodeToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, Me.MItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
