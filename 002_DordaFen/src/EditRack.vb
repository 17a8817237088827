' Renames a rack. SaveBtn checks the new name in RackTxt, rejects it if it is a duplicate, then in
' one transaction replaces the old name (from oldrack) with the new one in TransactionsTBL,
' ItemHeadTbl and RackHeadTbl. Both connections take their connection string from Form1.DTConText.
' The form can be dragged by MoveLbl: the drag fields are set on mouse-down, read on mouse-move
' and cleared on mouse-up.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Public Class EditRack
    ''' <summary>
    ''' con2 serves only the duplicate-name lookup, and con serves only the rename transaction.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    ''' <summary>
    ''' Follows the cursor only while drag is set by MouseDown and not yet cleared by MouseUp.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner so the grab point stays fixed. For
        ' example, with Left 100 and cursor X 130, mousex is 30, and a cursor at 200 then puts
        ' Left at 170.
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

    Private Sub EditRack_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click


        Dim chkfirst As String = RackTxt.Text
        ' first and c1 both take the first character, and last and c2 both take the last, so the
        ' test rejects a leading or trailing space.
        Dim first As String = Microsoft.VisualBasic.Left(chkfirst, 1)
        Dim chklast As String = RackTxt.Text
        Dim last As String = Microsoft.VisualBasic.Right(chklast, 1)


        Dim firstcheck As String = RackTxt.Text
        Dim c1 As String = Microsoft.VisualBasic.Left(firstcheck, 1)
        Dim lastcheck As String = RackTxt.Text
        Dim c2 As String = Microsoft.VisualBasic.Right(lastcheck, 1)

        Dim C As String

        ' For empty text, Left and Right return "", so this check passes and the emptiness check
        ' below handles it.
        If first = " " Or last = " " Or c1 = " " Or c2 = " " Then

            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub


        End If
        If RackTxt.Text = "" Then
            MsgBox("Please Fill Compleately")
            Exit Sub
        End If

        con2.ConnectionString = Form1.DTConText.Text
        If (con2.State = ConnectionState.Open) Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select RackName FROM RackHeadTbl WHERE RackName = @RackName"
        cmd2.Parameters.AddWithValue("@RackName", RackTxt.Text)
        cmd2.ExecuteNonQuery()
        Dim dr2 As SqlDataReader
        dr2 = cmd2.ExecuteReader()
        If dr2.Read() Then
            ' C is assigned only when a matching row exists. Otherwise it stays Nothing, and
            ' Nothing = "" is True in Visual Basic, so the rename goes ahead.
            C = dr2.Item(0).ToString
        End If
        con2.Close()
        If C = "" Then

        Else
            MsgBox("This Rack Already Exist.")
            Exit Sub
        End If


        Me.Cursor = Cursors.WaitCursor
        SaveBtn.Enabled = False
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If (con.State = ConnectionState.Open) Then
            con.Close()
        End If
        con.Open()
        ' The three updates commit together. On any error they all roll back, and the exception is
        ' rethrown after the connection closes.
        Dim tran As SqlTransaction = con.BeginTransaction()
        Try
        cmd = con.CreateCommand
        cmd.Transaction = tran
        cmd.CommandType = CommandType.Text
        ' Each update matches rows by the exact old name, so rows for other racks are left
        ' unchanged.
        cmd.CommandText = "Update TransactionsTBL SET MRack = @NewRack where MRack = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()

        cmd = con.CreateCommand
        cmd.Transaction = tran
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemRack = @NewRack where ItemRack = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()

        cmd = con.CreateCommand
        cmd.Transaction = tran
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update RackHeadTbl SET RackName = @NewRack where RackName = @OldRack"
        cmd.Parameters.AddWithValue("@NewRack", RackTxt.Text)
        cmd.Parameters.AddWithValue("@OldRack", oldrack.Text)
        cmd.ExecuteNonQuery()
        tran.Commit()
        Catch
        tran.Rollback()
        con.Close()
        Throw
        End Try
        con.Close()
        ' The list is refilled only when RackList is shown. Its adapter is first given the same
        ' connection string so that it reads the renamed row.
        If RackList.Visible = True Then
            RackList.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            RackList.RackHeadTblTableAdapter.Fill(RackList.DordaFenDBDataSet.RackHeadTbl)
        End If
        MsgBox("Updated")
        Me.Close()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub EditRack_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, stretching RectangleShape2 to cover the whole form.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub RackTxt_TextChanged(sender As Object, e As EventArgs) Handles RackTxt.TextChanged
        ' Strips double quote, single quote, exclamation mark, percent, asterisk and backtick.
        ' Each assignment raises TextChanged again, but the repeat pass finds nothing left to
        ' remove, so it stops.
        RackTxt.Text = RackTxt.Text.Replace(Chr(34), "")
        RackTxt.Text = RackTxt.Text.Replace(Chr(39), "")
        RackTxt.Text = RackTxt.Text.Replace(Chr(33), "")
        RackTxt.Text = RackTxt.Text.Replace(Chr(37), "")
        RackTxt.Text = RackTxt.Text.Replace(Chr(42), "")
        RackTxt.Text = RackTxt.Text.Replace(Chr(96), "")
    End Sub
End Class
End Namespace
