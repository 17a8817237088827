' Manages a table of unit names in a SQL Server database through a grid on this form. One shared
' connection is opened on Load with a connection string taken from another form, and every handler
' uses it. The write handlers close and reopen it first, while disp_data, the insert and the
' search rely on it already being open. Clicking a grid row copies that unit's name into the edit
' and delete boxes, which the rename and delete then match by name. Each write ends by reloading
' the grid through disp_data.
Imports System.Data
Imports System.Data.SqlClient

Public Class CommandFrm
    ''' <summary>
    ''' Shared by all handlers, so it must be opened on Load before any handler that does not reopen
    ''' it runs.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Holds the UnitID taken from the most recently clicked grid cell.
    ''' </summary>
    Dim i As Integer

    Private Sub NewUnitBtn_Click(sender As Object, e As EventArgs) Handles NewUnitBtn.Click
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "INSERT INTO UnitTbl (UnitName) VALUES(@UnitName)"
        cmd.Parameters.AddWithValue("@UnitName", NewUnitTxt.Text)
        cmd.ExecuteNonQuery()
        MsgBox("Saved")
        disp_data()
    End Sub
    ''' <summary>
    ''' Reloads every UnitTbl row into the grid, so the grid shows the result of an insert, rename
    ''' or delete.
    ''' </summary>
    Sub disp_data()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT * FROM UnitTbl"
        cmd.ExecuteNonQuery()
        Dim dt As New DataTable()
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(dt)
        UnitGridView.DataSource = dt

    End Sub

    Private Sub UnitGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UnitGridView.CellContentClick

    End Sub

    Private Sub UnitGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles UnitGridView.CellEnter


    End Sub

    Private Sub UnitGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles UnitGridView.CellClick
        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            ' The first selected cell must hold integer text, for example "7", which selects the
            ' row with UnitID=7; otherwise the Catch leaves the text boxes unchanged.
            i = Convert.ToInt32(UnitGridView.SelectedCells(0).Value.ToString)

            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT * FROM UnitTbl WHERE UnitID=" & i & ""
            cmd.ExecuteNonQuery()
            Dim dt As New DataTable()
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)

            ' The reader is closed on leaving the Using block, and con stays open for the other commands.
            Using dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read
                ' Column index 1 is the second column of the SELECT * result, and the same name
                ' fills both the rename source and the delete box.
                oldnametxt.Text = dr.GetString(1).ToString()
                DelTxt.Text = dr.GetString(1).ToString()
            End While
            End Using

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Relies on oldnametxt having been filled by a grid click, because both updates match on the
    ''' old name rather than an ID.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update UnitTbl SET UnitName = @NewName where UnitName = @OldName"
        cmd.Parameters.AddWithValue("@NewName", EditNewNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", oldnametxt.Text)
        cmd.ExecuteNonQuery()

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Renames the unit in the transaction rows as well, so those rows still match a name that
        ' exists in UnitTbl.
        cmd.CommandText = "Update TransactionsTBL SET MUnit = @NewName where MUnit = @OldName"
        cmd.Parameters.AddWithValue("@NewName", EditNewNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", oldnametxt.Text)
        cmd.ExecuteNonQuery()
        disp_data()
    End Sub

    Private Sub DelBtn_Click(sender As Object, e As EventArgs) Handles DelBtn.Click
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Deletes every row whose name equals DelTxt, so duplicate names are all removed together.
        cmd.CommandText = "delete from UnitTbl where UnitName = @UnitName"
        cmd.Parameters.AddWithValue("@UnitName", DelTxt.Text)
        cmd.ExecuteNonQuery()
        disp_data()
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click

    End Sub

    Private Sub SearchTxt_TextChanged(sender As Object, e As EventArgs) Handles SearchTxt.TextChanged
        Dim tb As String = SearchTxt.Text
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The wildcard is only in front, so typing "box" matches "Carton box" but not "boxes". An
        ' empty box matches all non-null names.
        cmd.CommandText = "SELECT * FROM UnitTbl where UnitName Like '%' + @Search"
        cmd.Parameters.AddWithValue("@Search", SearchTxt.Text)
        cmd.ExecuteNonQuery()
        Dim dt As New DataTable()
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(dt)
        UnitGridView.DataSource = dt
    End Sub

    Private Sub CommandFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Runs before the first open, because every later handler reuses this connection string.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        disp_data()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Sums quantities for the branch shown on the main form and replaces the unit list with
        ' the one-row result.
        cmd.CommandText = "SELECT SUM(MQty) FROM TransactionsTBL where MBranch = @Branch"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dt As New DataTable()
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(dt)
        UnitGridView.DataSource = dt

        ' Any error while reading the cell, such as there being no current row, jumps to L0 and
        ' leaves TextBox1 unchanged.
        On Error GoTo L0
        TextBox1.Text = UnitGridView.CurrentRow.Cells(0).Value
L0:
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
