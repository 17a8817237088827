' Lets the user pick a stock location from a grid and pass it back to the MainTransaction2 form.
' The grid is filled from the connection string held on Form1, and duplicate location values are
' dropped from view. On OK, the chosen value goes into MainTransaction2's combo and its current
' transaction row. The form is dragged by MoveLbl.
Namespace Global.DordaFen
Public Class LocationSelectorFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True  'Sets drag to true 
        ' Stores the cursor's offset from the form's corner. For example, Left 100 with cursor X
        ' 130 gives mousex 30, so moving the cursor to 200 later sets Left to 170.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False 'Sets drag to false when the mouse click is released
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LocationSelectorFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)

        Dim positionHash As New HashSet(Of String)()
        ' Walks backwards so RemoveAt doesn't shift rows not yet visited. The highest-index row of
        ' each value survives, and empty or DBNull cells are never removed.
        For i As Integer = StockLocationHeadDataGridView.Rows.Count - 1 To 0 Step -1
            Dim value As Object = StockLocationHeadDataGridView.Rows(i).Cells(0).Value
            If value Is Nothing OrElse IsDBNull(value) Then
                Continue For
            End If
            If Not positionHash.Add(value.ToString()) Then
                StockLocationHeadDataGridView.Rows.RemoveAt(i)
            End If
        Next
        ' Commits the removals locally, so a later UpdateAll does not send them to the database as
        ' deletes.
        Me.DordaFenDBDataSet.StockLocationHead.AcceptChanges()
    End Sub

    Private Sub StockLocationHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockLocationHeadBindingNavigatorSaveItem.Click
        ' Pushes pending grid edits into the dataset before saving.
        Me.Validate()
        Me.StockLocationHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        ' Needs a current row in both grids.
        MainTransaction2.StkLocCombo.Text = CStr(StockLocationHeadDataGridView.CurrentRow.Cells(0).Value)
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = StockLocationHeadDataGridView.CurrentRow.Cells(0).Value
        MainTransaction2.TransactionsTBLDataGridView.Focus()
        MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
        Me.Close()
    End Sub
End Class
End Namespace
