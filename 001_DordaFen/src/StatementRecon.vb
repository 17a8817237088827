' Records a reconciliation for one ledger row. The user sets a statement date, a status and notes,
' and Process writes all three to the LedgerMainTBL row whose LedID is in IDTxt. If the
' StandardStatement form is visible, the same values are then copied into its grid's current row.
' The window is dragged by Panel1, using a cursor offset captured on mouse down and applied on
' each move. Enter and Escape run Process and Close.
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.StringReader

Public Class StatementRecon
    Dim con204 As New SqlConnection
    Dim cmd204 As New SqlCommand
    Dim cmd205 As New SqlCommand
    Dim cmd206 As New SqlCommand
    ''' <summary>
    ''' drag is true only between Panel1 mouse down and mouse up; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            ' Example: with the form at Left 100 and the press at X 130, mousex is 30, so a cursor
            ' at X 200 puts Left at 170 and the grab point stays under the cursor.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub StatementRecon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Status starts as "Reconciled", so pressing Process without choosing writes that value.
        Status.Text = "Reconciled"

    End Sub

    Private Sub StatementRecon_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Resized on every activation so the shape always covers the whole form at its current
        ' size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        StatementDT.Focus()

    End Sub

    Private Sub RectangleShape2_Click(sender As Object, e As EventArgs) Handles RectangleShape2.Click

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The updates run in one transaction on con204. If one throws, all of them are rolled back
    ''' and the grid row is not touched.
    ''' </summary>
    Private Sub ProcessBtn_Click(sender As Object, e As EventArgs) Handles ProcessBtn.Click

        'LEDGER RECON DATE

        con204.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' Calling Open on a connection that is already open throws, so any open state is cleared
        ' first.
        If con204.State = ConnectionState.Open Then
            con204.Close()
        End If
        Dim tran204 As SqlTransaction = Nothing
        Try
        con204.Open()
        tran204 = con204.BeginTransaction()
        cmd204 = con204.CreateCommand
        cmd204.Transaction = tran204
        cmd204.CommandType = CommandType.Text

        cmd204.CommandText = "Update LedgerMainTBL SET LedReconDate = @ReconDate Where LedID = @LedID;"
        ' The date is sent as month/day/year text, not as a DateTime.
        cmd204.Parameters.AddWithValue("@ReconDate", StatementDT.Value.ToString("MM/dd/yyyy"))
        ' All three commands use the same IDTxt value, so they target one row; an ID matching no
        ' row updates nothing and still commits.
        cmd204.Parameters.AddWithValue("@LedID", IDTxt.Text)

        cmd204.ExecuteNonQuery()

        'LEDGER RECON STATUS

        cmd205 = con204.CreateCommand
        cmd205.Transaction = tran204
        cmd205.CommandType = CommandType.Text

        cmd205.CommandText = "Update LedgerMainTBL SET LedReconStatus = @ReconStatus Where LedID = @LedID;"
        cmd205.Parameters.AddWithValue("@ReconStatus", Status.Text)
        cmd205.Parameters.AddWithValue("@LedID", IDTxt.Text)

        cmd205.ExecuteNonQuery()

        'LEDGER RECON DESCRIPTION
        cmd206 = con204.CreateCommand
        cmd206.Transaction = tran204
        cmd206.CommandType = CommandType.Text

        cmd206.CommandText = "Update LedgerMainTBL SET LedReconDescription = @ReconDescription Where LedID = @LedID;"
        cmd206.Parameters.AddWithValue("@ReconDescription", Notes.Text)
        cmd206.Parameters.AddWithValue("@LedID", IDTxt.Text)

        cmd206.ExecuteNonQuery()
        tran204.Commit()
        ' Cells 1 to 3 receive date, status and notes; the date cell gets the picker's display
        ' text, not the MM/dd/yyyy string sent to the database.
        If StandardStatement.Visible = True Then
            StandardStatement.LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value = StatementDT.Text
            StandardStatement.LedgerMainTBLDataGridView.CurrentRow.Cells(2).Value = Status.Text
            StandardStatement.LedgerMainTBLDataGridView.CurrentRow.Cells(3).Value = Notes.Text
            Me.Close()
            StandardStatement.LedgerMainTBLDataGridView.Focus()

        End If
        Catch ex As Exception
            ' tran204 is Nothing if Open or BeginTransaction failed, and its Connection is cleared
            ' once committed, so an error in the grid update after Commit skips Rollback.
            If tran204 IsNot Nothing AndAlso tran204.Connection IsNot Nothing Then
                tran204.Rollback()
            End If
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so each click leaves the connection closed.
            con204.Close()
        End Try

    End Sub

    Private Sub StatementDT_ValueChanged(sender As Object, e As EventArgs) Handles StatementDT.ValueChanged

    End Sub

    Private Sub Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Status.SelectedIndexChanged

    End Sub

    Private Sub Notes_TextChanged(sender As Object, e As EventArgs) Handles Notes.TextChanged
        Dim Word1 As Integer = Notes.Text.Length
        ' Fires at 50 characters or more; the text is not trimmed, so the warning repeats on every
        ' further change.
        If Word1 > 49 Then
            MsgBox("Maximum Allowed 50 Letters Including Sapace.")
            Notes.Focus()

        End If

    End Sub

    Private Sub StatementRecon_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ProcessBtn_Click(sender, e)

        End If

        If e.KeyCode = Keys.Escape Then
            Button9_Click(sender, e)

        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Hiding the picker and status box leaves their values unchanged, and Process still writes
        ' them.
        If CheckBox1.Checked = True Then
            StatementDT.Visible = True
            Status.Visible = True

        Else
            StatementDT.Visible = False
            Status.Visible = False

        End If
    End Sub

End Class
