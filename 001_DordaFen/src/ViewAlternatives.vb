''' <summary>
''' Shows the alternative (substitute) items that AssignAlternative stored for one item, with
''' their stock and sales rate. MainTransaction2 (Alt+V) fills itemname and ittemcode from the
''' current line before showing the form; the list follows ittemcode while the form stays open.
''' </summary>
Public Class ViewAlternatives

    ''' <summary>
    ''' A drag on MoveLbl moves the form: MouseDown records the cursor's offset from the form's
    ''' corner in mousex and mousey and sets drag, MouseMove repositions the form while drag is set,
    ''' and MouseUp clears it. The load handler runs a parameterized query for the alternatives of
    ''' ittemcode again each time that text changes, and each run gives the grid a new table.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, with the cursor at X 500 and the form's Left at 420, mousex is 80, so the
        ' form keeps that 80-pixel offset from the cursor while it moves.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ViewAlternatives_Load(sender As Object, e As EventArgs) Handles MyBase.Load, ittemcode.TextChanged
        itemname.ReadOnly = True
        ittemcode.ReadOnly = True
        Dim Alternatives As New DataTable
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            ' The LEFT JOIN keeps alternatives that have no ItemHeadTbl row, and their quantity
            ' and rate come back null.
            cmd.CommandText = "SELECT AlternativeItems.AlItemCode AS [Item Code], AlternativeItems.AlItemName AS [Item Name], ItemHeadTbl.ItemAvailableQty AS [Available Qty], ItemHeadTbl.ItemSaleRate AS [Sales Rate] FROM AlternativeItems LEFT JOIN ItemHeadTbl ON ItemHeadTbl.ItemCode = AlternativeItems.AlItemCode WHERE AlternativeItems.AlMasterItemCode = @ItemCode"
            cmd.Parameters.AddWithValue("@ItemCode", ittemcode.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Alternatives)
        End Using
        AlternativesGrid.DataSource = Alternatives
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
