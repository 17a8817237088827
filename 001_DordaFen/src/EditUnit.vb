' Renames a unit of measure. The user types a new name into NewUnit, and SaveAndClose rejects it
' if it has edge spaces, is empty, or already exists in UnitTbl. Otherwise it replaces the OldUnit
' name with the new one in TransactionsTBL, ItemHeadTbl and UnitTbl, using the connection string
' held in Form1.DTConText. The MoveLbl mouse handlers share the drag and offset fields so the user
' can drag the window by that label.
Imports System.Data.SqlClient

Public Class EditUnit

    ''' <summary>
    ''' con runs the rename transaction, while con2 serves only the duplicate-name lookup.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ''' <summary>
    ''' drag is set on MouseDown and cleared on MouseUp, and mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Subtracting the stored offset keeps the form fixed relative to the cursor; pressing at
        ' screen x 500 with Left 420 gives mousex 80, so moving the cursor to 600 sets Left to
        ' 520.
        If drag Then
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
    Private Sub EditUnit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' All four Left/Right pairs read NewUnit.Text, and a leading or trailing space shows the
        ' spaces dialog without saving; empty text yields "" from Left and Right, so it falls
        ' through to the empty check below.
        Dim fs As String = NewUnit.Text
        Dim ff As String = Microsoft.VisualBasic.Left(fs, 1)
        Dim ls As String = NewUnit.Text
        Dim ll As String = Microsoft.VisualBasic.Right(ls, 1)
        Dim fst As String = NewUnit.Text
        Dim fstt As String = Microsoft.VisualBasic.Left(fst, 1)
        Dim lst As String = NewUnit.Text
        Dim llt As String = Microsoft.VisualBasic.Right(lst, 1)
        Dim txt As String = Nothing
        If ff = " " Or ll = " " Or fstt = " " Or llt = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else

            If NewUnit.Text = "" Then
                MsgBox("Please Fill Compleately")
            Else
                ' con2 is closed if still open, because its connection string is reassigned before
                ' opening.
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If
                con2.ConnectionString = Form1.DTConText.Text
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select UnitName FROM UnitTbl WHERE UnitName = @UnitName"
                cmd2.Parameters.AddWithValue("@UnitName", NewUnit.Text)
                cmd2.ExecuteNonQuery()
                Dim reader As SqlDataReader = cmd2.ExecuteReader()
                ' txt stays Nothing unless a row with the same UnitName is read; in VB, Nothing <>
                ' "" is False, so a name with no match goes on to the update.
                If reader.Read Then
                    txt = reader.Item(0).ToString
                End If
                con2.Close()
                If txt <> "" Then
                    MsgBox("This Category Already Exist.")

                Else
                    ' The wait cursor and the disabled button last for the update and are restored
                    ' in the Catch and Finally blocks.
                    Cursor = Cursors.WaitCursor
                    SaveAndClose.Enabled = False
                    Try
                        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If
                        ' All tables are updated in one transaction on this connection, so a
                        ' failure partway leaves none of them holding the new name.
                        con.Open()
                        Dim tran As SqlTransaction = con.BeginTransaction()
                        cmd = con.CreateCommand
                        cmd.Transaction = tran
                        cmd.CommandType = CommandType.Text
                        ' Each statement gets a fresh command from con bound to tran, so
                        ' parameters added for one statement do not carry into the next.
                        cmd.CommandText = "Update TransactionsTBL SET MUnit = @NewUnit where MUnit = @OldUnit"
                        cmd.Parameters.AddWithValue("@NewUnit", NewUnit.Text)
                        cmd.Parameters.AddWithValue("@OldUnit", OldUnit.Text)
                        cmd.ExecuteNonQuery()
                        cmd = con.CreateCommand
                        cmd.Transaction = tran
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemUnit = @NewUnit where ItemUnit = @OldUnit"
                        cmd.Parameters.AddWithValue("@NewUnit", NewUnit.Text)
                        cmd.Parameters.AddWithValue("@OldUnit", OldUnit.Text)
                        cmd.ExecuteNonQuery()
                        cmd = con.CreateCommand
                        cmd.Transaction = tran
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update UnitTbl SET UnitName = @NewUnit where UnitName = @OldUnit"
                        cmd.Parameters.AddWithValue("@NewUnit", NewUnit.Text)
                        cmd.Parameters.AddWithValue("@OldUnit", OldUnit.Text)
                        cmd.ExecuteNonQuery()
                        tran.Commit()
                        con.Close()
                        ' The unit list is refilled only when UnitOfMeasurementFrm is showing, so
                        ' it reflects the new name.
                        If UnitOfMeasurementFrm.Visible Then
                            UnitOfMeasurementFrm.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            UnitOfMeasurementFrm.UnitTblTableAdapter.Fill(UnitOfMeasurementFrm.DordaFenDBDataSet.UnitTbl)
                        End If
                        MsgBox("Updated")
                        Me.Close()

                    Catch
                        ' On failure the button is enabled again and the exception is rethrown to
                        ' the caller; Finally closes con and resets the cursor on both paths.
                        SaveAndClose.Enabled = True
                        Throw
                    Finally
                        con.Close()
                        Cursor = Cursors.Default
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub EditUnit_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' RectangleShape2 is resized to cover the whole form each time it is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewUnit_TextChanged(sender As Object, e As EventArgs) Handles NewUnit.TextChanged
        ' Removes double quotes, apostrophes, !, %, * and backticks from the name as it is typed,
        ' before it reaches the queries.
        NewUnit.Text = NewUnit.Text.Replace("""", "")
        NewUnit.Text = NewUnit.Text.Replace("'", "")
        NewUnit.Text = NewUnit.Text.Replace("!", "")
        NewUnit.Text = NewUnit.Text.Replace("%", "")
        NewUnit.Text = NewUnit.Text.Replace("*", "")
        NewUnit.Text = NewUnit.Text.Replace("`", "")
    End Sub
End Class
