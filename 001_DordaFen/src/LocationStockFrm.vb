''' <summary>
''' Shows stock-location records and the transactions for one item code, taking the code from
''' whichever of ProductListFrm or MainTransaction2 is visible when it loads. The save button writes
''' edits back through the table adapter manager. MoveLbl drags the window: MouseDown stores the
''' cursor's offset from the form's corner, MouseMove keeps that offset while drag is set, and
''' MouseUp clears it.
''' </summary>
Public Class LocationStockFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Example: with the cursor at X=500 and Left=300, mousex is 200. Moving the cursor to 520
        ' sets Left to 320, so the grab point stays under the cursor.
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub StockLocationHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockLocationHeadBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the data set first; otherwise
        ' UpdateAll would not see them.
        Me.Validate()
        Me.StockLocationHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LocationStockFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ProductListFrm.Visible = True Then
            ' Both adapters take their connection string from Form1's DTConText text before any
            ' Fill runs.
            Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Transactions are loaded only when the product grid has a current row. Cell 0 is passed as the item
            ' code.
            If ProductListFrm.ItemHeadTblDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, CStr(ProductListFrm.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value))
            Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        End If

        ' If both forms are visible, this block runs too and refills the transactions using cell
        ' 17 of the MainTransaction2 grid row.
        If MainTransaction2.Visible = True Then
            Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, CStr(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
            Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        End If
    End Sub

    Private Sub LocationStockFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation resizes the rectangle to cover the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LocationStockFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
