' Lets a branch view stock-transfer rows from TransactionsTBL that another branch sent to it, and
' set their transfer-verification text. On load, the form reads its connection string from
' Form1.DTConText and its own branch name from MdiMainFrm. Button7 fills the grid with a filtered
' query. Button2 writes the verification text for the selected row straight to the database. The
' navigator save item instead pushes edits in the bound dataset through the TableAdapterManager.
' Panel2 acts as a title bar for dragging the window.
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class StockTransferConfirmFrm
    ''' <summary>
    ''' Each connection/command pair serves one kind of action: con with Button2, con57 with the
    ''' NULL clean-up, and con1 with the grid queries.
    ''' </summary>
    Dim con1 As New SqlClient.SqlConnection
    Dim cmd1 As New SqlClient.SqlCommand
    Dim con As New SqlClient.SqlConnection
    Dim cmd As New SqlClient.SqlCommand
    Dim con57 As New SqlClient.SqlConnection
    Dim cmd57 As New SqlClient.SqlCommand
    ''' <summary>
    ''' drag is set only between MouseDown and MouseUp on Panel2; mousex/mousey hold the cursor's
    ''' offset from the form's top-left corner while dragging.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Keeps the grab offset fixed, e.g. Left=100 and cursor X=130 give mousex=30, so moving the
    ''' cursor to X=200 puts Left at 170.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If

    End Sub


    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit any pending grid edit into the dataset before UpdateAll writes
    ''' every changed table back.
    ''' </summary>
    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StockTransferConfirmFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows column 11 in the eighth display position without changing its index, so code that
        ' reads Cells(10) and Cells(0) is unaffected.
        TransactionsTBLDataGridView.Columns(11).DisplayIndex = 8

        ' The adapter must take Form1's connection string before Fill, or it would query its
        ' design-time database.
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' TextBox2 holds the destination branch that Button7 uses as @destBranch and checks
        ' against ComboBox1.
        TextBox2.Text = MdiMainFrm.branchlbl.Text
        ComboBox2.Text = "Non Confirmed"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' TextBox1's text is copied into column 10 of the selected row, and that same value is saved
    ''' as MTransferVerify for the row's MID from column 0. If() turns a Nothing cell into an empty
    ''' string.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor

        TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = TextBox1.Text

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        Try
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MTransferVerify = @verify where MID = @mid"
            cmd.Parameters.AddWithValue("@verify", If(TransactionsTBLDataGridView.CurrentRow.Cells(10).Value, ""))
            cmd.Parameters.AddWithValue("@mid", If(TransactionsTBLDataGridView.CurrentRow.Cells(0).Value, ""))
            cmd.ExecuteNonQuery()
        Finally
            ' Runs whether or not the update succeeds, so the connection is closed and the cursor
            ' restored; any exception still reaches the caller.
            con.Close()

            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub StockTransferConfirmFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 to the form's full size from its origin each time the form
        ' gains focus.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The source branch comes from ComboBox1; choosing the user's own branch stops here before
        ' any database work.
        If ComboBox1.Text = TextBox2.Text Then
            MsgBox("Error. You Selected Your Own Branch")
            Exit Sub
        End If
        ' ComboBox2 equals at most one of the three literals, so only one block runs; any other
        ' text leaves the grid unchanged.
        If ComboBox2.Text = "Non Confirmed" Then
            Me.Cursor = Cursors.WaitCursor
            con57.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con57.State = ConnectionState.Open Then
                con57.Close()
            End If
            con57.Open()
            If con57.State = ConnectionState.Open Then
                con57.Close()
            End If

            con57.Open()
            cmd57 = con57.CreateCommand
            cmd57.CommandType = CommandType.Text
            ' Affects every row in the table whose MTransferVerify is NULL, not just this branch's
            ' rows, so NULLs show up under 'Non Confirmed' from here on.
            cmd57.CommandText = "Update TransactionsTBL SET MTransferVerify = 'Non Confirmed' Where MTransferVerify Is NULL;"
            cmd57.ExecuteNonQuery()
            con57.Close()


            con1.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con1.State = ConnectionState.Open Then
                con1.Close()
            End If
            con1.Open()
            ' If an error occurs, the code jumps to ErrHand and skips binding and Close; the
            ' handler then closes con1, clears the grid and reports the error.
            On Error GoTo ErrHand
            ' CreateCommand gives a fresh command, so the parameters added below do not pile up
            ' from earlier clicks.
            cmd1 = con1.CreateCommand
            cmd1.CommandType = CommandType.Text
            cmd1.CommandText = "SELECT * FROM TransactionsTBL where MVoucherType = 'Stock Transfer' and MTransferVerify = 'Non Confirmed' and MDestinationBranch = @destBranch and MTransactionBranch = @fromBranch"
            cmd1.Parameters.AddWithValue("@destBranch", TextBox2.Text)
            cmd1.Parameters.AddWithValue("@fromBranch", ComboBox1.Text)
            cmd1.ExecuteNonQuery()
            Dim dtvariable As New DataTable
            Dim sqlDAvariable As New SqlClient.SqlDataAdapter(cmd1)
            sqlDAvariable.Fill(dtvariable)
            TransactionsTBLDataGridView.DataSource = dtvariable
            con1.Close()
ErrHand:
            ' Normal flow also falls through this label, but Err.Number is 0 then, so the grid is
            ' kept and only the sort and cursor reset below run.
            If Err.Number <> 0 Then
                con1.Close()
                TransactionsTBLDataGridView.DataSource = Nothing
                MsgBox(Err.Description)
            End If
            ' Sorts by column 1, newest first assuming it holds a sortable value, after both
            ' success and failure.
            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            Me.Cursor = Cursors.Default

        End If


        If ComboBox2.Text = "Blank" Then
            Me.Cursor = Cursors.WaitCursor

            con1.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con1.State = ConnectionState.Open Then
                con1.Close()
            End If
            con1.Open()
            On Error GoTo ErrHand2
            cmd1 = con1.CreateCommand
            cmd1.CommandType = CommandType.Text
            ' Matches only an empty string; a row whose MTransferVerify is NULL does not equal ''
            ' in SQL and is left out.
            cmd1.CommandText = "SELECT * FROM TransactionsTBL where MVoucherType = 'Stock Transfer' and MTransferVerify = '' and MDestinationBranch = @destBranch and MTransactionBranch = @fromBranch"
            cmd1.Parameters.AddWithValue("@destBranch", TextBox2.Text)
            cmd1.Parameters.AddWithValue("@fromBranch", ComboBox1.Text)
            cmd1.ExecuteNonQuery()
            Dim dtvariable As New DataTable
            Dim sqlDAvariable As New SqlClient.SqlDataAdapter(cmd1)
            sqlDAvariable.Fill(dtvariable)
            TransactionsTBLDataGridView.DataSource = dtvariable
            con1.Close()
ErrHand2:
            If Err.Number <> 0 Then
                con1.Close()
                TransactionsTBLDataGridView.DataSource = Nothing
                MsgBox(Err.Description)
            End If
            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            Me.Cursor = Cursors.Default

        End If

        If ComboBox2.Text = "All" Then
            Me.Cursor = Cursors.WaitCursor

            con1.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con1.State = ConnectionState.Open Then
                con1.Close()
            End If
            con1.Open()
            On Error GoTo ErrHand3
            cmd1 = con1.CreateCommand
            cmd1.CommandType = CommandType.Text
            ' Leaves out the MTransferVerify filter, so rows with any verification state between
            ' the two branches are listed.
            cmd1.CommandText = "SELECT * FROM TransactionsTBL where MVoucherType = 'Stock Transfer' and MDestinationBranch = @destBranch and MTransactionBranch = @fromBranch"
            cmd1.Parameters.AddWithValue("@destBranch", TextBox2.Text)
            cmd1.Parameters.AddWithValue("@fromBranch", ComboBox1.Text)
            cmd1.ExecuteNonQuery()
            Dim dtvariable As New DataTable
            Dim sqlDAvariable As New SqlClient.SqlDataAdapter(cmd1)
            sqlDAvariable.Fill(dtvariable)
            TransactionsTBLDataGridView.DataSource = dtvariable
            con1.Close()
ErrHand3:
            If Err.Number <> 0 Then
                con1.Close()
                TransactionsTBLDataGridView.DataSource = Nothing
                MsgBox(Err.Description)
            End If
            TransactionsTBLDataGridView.Sort(TransactionsTBLDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            Me.Cursor = Cursors.Default

        End If

    End Sub
End Class
