' Shows earlier transactions for the item selected in MainTransaction2's grid, narrowed to that
' form's party when one is entered. On load, both the table adapter and the local connection take
' their connection string from Form1's text box. The query result is bound to the grid, sorted,
' and formatted with the decimal pattern from MdiMainFrm. Panel2 works as a drag handle: MouseDown
' sets the shared drag fields, MouseMove reads them and MouseUp clears them. Escape or Button4
' closes the form.
Imports System.Data.SqlClient


Public Class PrevDealsFrm
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' The drag flag and cursor offsets are only meaningful between Panel2's MouseDown and MouseUp.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point fixed under the cursor while the
            ' form follows it.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' The offset is measured from the form's corner: a cursor at X 500 over Left 300 gives
        ' 200, so moving the cursor to 550 puts Left at 350.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        ' Writes pending edits from the bound table back through the adapter manager.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub PrevDealsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()

        ' The query runs only when MainTransaction2 is showing; otherwise the grid keeps its
        ' designer binding.
        If MainTransaction2.Visible Then

            ' Any error in the query jumps to LL, so the binding is skipped but the sort below
            ' still runs.
            On Error GoTo LL
            ' An empty party box means matching on item code alone.
            If MainTransaction2.PartyMain.Text = "" Then
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT * FROM TransactionsTBL where MItemCode = @MItemCode"
                ' Cell 17 of the selected row supplies the item code.
                cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                cmd.ExecuteNonQuery()
                Dim dt1 As New DataTable
                Dim da1 As SqlDataAdapter = New SqlDataAdapter(cmd)
                da1.Fill(dt1)
                TransactionsTBLDataGridView.DataSource = dt1
                con.Close()
            Else

                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "SELECT * FROM TransactionsTBL where MItemCode = @MItemCode and MParty = @MParty"
                cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
                cmd.Parameters.AddWithValue("@MParty", MainTransaction2.PartyMain.Text)
                cmd.ExecuteNonQuery()
                Dim dt1 As New DataTable
                Dim da1 As SqlDataAdapter = New SqlDataAdapter(cmd)
                da1.Fill(dt1)
                TransactionsTBLDataGridView.DataSource = dt1
                con.Close()

            End If

LL:


            ' Column 7 is sorted descending.
            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(7), System.ComponentModel.ListSortDirection.Descending)

        End If
        con.Close()

        Dim asin As String
        Me.TopMost = True
        asin = MdiMainFrm.ComDesimalPlsTextBox.Text

        ' Columns 5 to 10 all share the one format string.
        TransactionsTBLDataGridView.Columns(5).DefaultCellStyle.Format = asin
        TransactionsTBLDataGridView.Columns(6).DefaultCellStyle.Format = asin
        TransactionsTBLDataGridView.Columns(7).DefaultCellStyle.Format = asin
        TransactionsTBLDataGridView.Columns(8).DefaultCellStyle.Format = asin
        TransactionsTBLDataGridView.Columns(9).DefaultCellStyle.Format = asin
        TransactionsTBLDataGridView.Columns(10).DefaultCellStyle.Format = asin


    End Sub
    Private Sub PrevDealsFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.Escape) Then Me.Close()

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()


    End Sub

    Private Sub PrevDealsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The shape is resized to the form's full size on each activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
End Class
