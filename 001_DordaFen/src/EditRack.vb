' Renames a rack. The form is borderless and is dragged by a label. On save it checks the typed
' name, then rewrites the old name to the new one in three tables. The old name is read from the
' oldrack control and the connection string from Form1's DTConText box. If RackList is showing,
' its grid is refilled afterwards.
Imports System.Data.SqlClient
Public Class EditRack

    ''' <summary>
    ''' con runs the three updates and con2 only the duplicate lookup; both live across clicks, so
    ''' each use first closes them if still open.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left at press time, so
    ''' dragging keeps that point under the cursor.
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
        ' Example: form Left 100 and cursor X 130 give mousex 30; when the cursor later moves to X
        ' 200, Left becomes 170.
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

    Private Sub EditRack_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click

        Dim first_letter As String
        Dim last_letter As String

        Dim charactersToAvoid As String = RackTxt.Text

        ' VB's Left and Right return an empty string for empty text, so empty input passes this
        ' space check and is caught by the empty test below.
        first_letter = Microsoft.VisualBasic.Left(charactersToAvoid, 1)
        last_letter = Microsoft.VisualBasic.Right(charactersToAvoid, 1)

        Dim first_letterz As String
        Dim last_letterz As String

        Dim charactersToAvoidz As String = RackTxt.Text

        first_letterz = Microsoft.VisualBasic.Left(charactersToAvoidz, 1)
        last_letterz = Microsoft.VisualBasic.Right(charactersToAvoidz, 1)

        If first_letter = " " Or last_letter = " " Or first_letterz = " " Or last_letterz = " " Then

            ErrorUnwantedSpaces.ShowDialog()

            Exit Sub
        End If

        If RackTxt.Text = "" Then
            MsgBox("Please Fill Compleately")
            Exit Sub
        End If

        con2.ConnectionString = (Form1.DTConText.Text)

        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select RackName FROM RackHeadTbl WHERE RackName = @RackName"
        cmd2.Parameters.AddWithValue("@RackName", RackTxt.Text)
        ' ExecuteNonQuery runs the select and discards its rows; only the reader's result below
        ' decides.
        cmd2.ExecuteNonQuery()

        Dim dr As SqlDataReader = cmd2.ExecuteReader
        Dim sWord As String
        ' With no row, sWord stays Nothing, and Nothing <> "" is False in VB, so a new name
        ' passes.
        If dr.Read() Then
            sWord = dr(0).ToString
        End If
        con2.Close()

        ' Typing the unchanged old name also finds a row here, so it stops with this message.
        If sWord <> "" Then
            MsgBox("This Rack Already Exist.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        SaveBtn.Enabled = False

        con.ConnectionString = (Form1.DTConText.Text & ";Persist Security Info=True")

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Each update matches the exact old name, and they run in this order: transactions, then
        ' items, then the rack header row. Each uses its own open and close.
        cmd.CommandText = "Update TransactionsTBL SET MRack = @NewRack where MRack = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = (Form1.DTConText.Text & ";Persist Security Info=True")
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemRack = @NewRack where ItemRack = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = (Form1.DTConText.Text & ";Persist Security Info=True")
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update RackHeadTbl SET RackName = @NewRack where RackName = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        ' RackList's table adapter gets the current connection string before refilling, so its
        ' grid shows the new name.
        If RackList.Visible = True Then
            RackList.RackHeadTblTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
            RackList.RackHeadTblTableAdapter.Fill(RackList.DordaFenDBDataSet.RackHeadTbl)
        End If
        MsgBox("Updated")
        Me.Close()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' RectangleShape2 is sized to the form and placed at its top-left corner each time the form
    ''' activates.
    ''' </summary>
    Private Sub EditRack_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = (0)
        RectangleShape2.Top = (0)
    End Sub

    Private Sub RackTxt_TextChanged(sender As Object, e As EventArgs) Handles RackTxt.TextChanged
        ' A changed Text raises this handler again, and that pass finds nothing left to strip, so
        ' it stops.
        RackTxt.Text = RackTxt.Text.Replace("""", "")
        RackTxt.Text = RackTxt.Text.Replace("'", "")
        RackTxt.Text = RackTxt.Text.Replace("!", "")
        RackTxt.Text = RackTxt.Text.Replace("%", "")
        RackTxt.Text = RackTxt.Text.Replace("*", "")
        RackTxt.Text = RackTxt.Text.Replace("`", "")
    End Sub
End Class
