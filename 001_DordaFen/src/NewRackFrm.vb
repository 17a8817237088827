' A form for entering a new rack name, which it checks and inserts into RackHeadTbl. On load it
' fills the rack list and reads the user's "new" permission for rack entries; a timer then closes
' the form if that permission is "Block". Save and Save-and-New share the same checks: no leading
' or trailing space, no existing row with that name, and not empty. After the insert, Save
' refreshes the rack list on whichever open form called it and closes. Save-and-New rebuilds this
' form's controls for another entry. Typing in the box also filters the list to matching names.
Imports System.Data.SqlClient
Public Class NewRackFrm
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Reused for the duplicate-name lookup in both save handlers; each use closes it first if it
    ''' is still open, then reopens it.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    ''' <summary>
    ''' Used only in Load to read the permission value into pernewtxt.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the form by MoveLbl: the flag is set on mouse down and cleared on
    ''' mouse up, and mousex and mousey hold the cursor's offset from the form's corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Keeps the grab offset fixed while dragging: with Left 100 and the cursor at X 130 on
        ' mouse down, mousex is 30, so a cursor at X 200 puts Left at 170.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        ' Stops the move; later MouseMove events leave the form where it is.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewRackFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter takes the connection text from Form1 before filling, so the list comes from
        ' the same database the rest of the form queries.
        RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Rack Or Product Location'"
        ' Looks up the logged-in user's PNew flag for rack entries. If no row matches, pernewtxt
        ' keeps whatever text it already had, and the permission timer then sees no "Block".
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        If DR21.Read Then
            pernewtxt.Text = DR21.Item(0).ToString
        Else
        End If
        con21.Close()
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        Dim aa, bb As String 'aa means spaces at the first   ,,bb means spaces at the last

        ' Only the first and last characters are checked, so "A B" passes while " AB" and "AB "
        ' show the space error. Left and Right on an empty box give "", so an empty name gets past
        ' this check and is caught further down.
        aa = Microsoft.VisualBasic.Left(RackTxt.Text, 1)
        bb = Microsoft.VisualBasic.Right(RackTxt.Text, 1)

        If aa = " " Or bb = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True

        Else
            '----------------Checking_duplicate_------------------------------------------------------------------

            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            ' CreateCommand gives a new command each time, so parameters from an earlier click do
            ' not pile up on it.
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select RackName FROM RackHeadTbl WHERE RackName = @RackName"
            cmd2.Parameters.AddWithValue("@RackName", RackTxt.Text)
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader
            DR = cmd2.ExecuteReader

            Dim xx As String

            If DR.Read Then
                xx = DR.Item(0).ToString
                con2.Close()
            Else
                con2.Close()

            End If
            ' xx stays Nothing when no row came back. Saving is refused only when a row came back
            ' and its text equals the box text.
            If xx IsNot Nothing AndAlso RackTxt.Text = xx Then
                MsgForm.MsgLabel.Text = "Rack already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                ' This check runs after the duplicate lookup, so an empty name still causes one
                ' query before the message is shown.
                If RackTxt.Text = "" Then
                    MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' The insert connects through MdiMainFrm's connection text, while the other
                    ' queries in this form use Form1's.
                    Dim conn As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim com As New SqlCommand("insert into RackHeadTbl
(RackName)
values(
@RRackName)", conn)

                    com.Parameters.Add("@RRackName", SqlDbType.VarChar).Value = RackTxt.Text

                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If

                    conn.Open()

                    Dim row As Integer = com.ExecuteNonQuery

                    ' A single affected row counts as success and needs no message. Any other
                    ' count shows "Error", but the refresh and close below run either way.
                    If row = 1 Then

                    Else
                        MsgForm.MsgLabel.Text = "Error"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                    conn.Close()

                    ' The first visible form in the order NewItemFrm, EditItemFrm, RackList is
                    ' refreshed. On the two item forms the new name is also put into the rack
                    ' combo box, so it is selected there.
                    If NewItemFrm.Visible = True Then
                        NewItemFrm.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.RackHeadTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.RackHeadTbl)
                        NewItemFrm.RackCmb.Text = RackTxt.Text
                        Me.Close()

                    ElseIf EditItemFrm.Visible = True Then
                        EditItemFrm.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.RackHeadTblTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.RackHeadTbl)
                        EditItemFrm.RackCmb.Text = RackTxt.Text
                        Me.Close()

                    ElseIf RackList.Visible = True Then
                        RackList.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        RackList.RackHeadTblTableAdapter.Fill(RackList.DordaFenDBDataSet.RackHeadTbl)
                        Me.Close()

                    Else
                        Me.Close()
                    End If

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Stretches the shape to the form's full size at the top-left corner, so it covers the whole
    ''' client area.
    ''' </summary>
    Private Sub NewRackFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewRackFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter is turned into Tab to move focus to the next field, and Handled stops the Enter
        ' from reaching the control. F6 runs the same path as the Save button.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F6 Then
            SaveBtn_Click(sender, e)
        End If
    End Sub

    Private Sub PermissionTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermissionTimer.Tick
        ' The permission check runs once: the timer is turned off on both paths, so it cannot
        ' repeat.
        If pernewtxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        PermissionTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Same checks and insert as Save. After a good entry it refreshes NewItemFrm or RackList if
    ''' visible, then always rebuilds the form in place instead of closing it. EditItemFrm is not
    ''' checked here.
    ''' </summary>
    Private Sub SaveAndNewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAndNewBtn.Click
        Dim aa, bb As String 'aa means spaces at the first   ,,bb means spaces at the last

        aa = Microsoft.VisualBasic.Left(RackTxt.Text, 1)
        bb = Microsoft.VisualBasic.Right(RackTxt.Text, 1)

        If aa = " " Or bb = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True

        Else
            '----------------Checking_duplicate------------------------------------------------------------------

            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select RackName FROM RackHeadTbl WHERE RackName = @RackName"
            cmd2.Parameters.AddWithValue("@RackName", RackTxt.Text)
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader
            DR = cmd2.ExecuteReader

            Dim xx As String

            If DR.Read Then
                xx = DR.Item(0).ToString
                con2.Close()
            Else
                con2.Close()

            End If
            If xx IsNot Nothing AndAlso RackTxt.Text = xx Then
                MsgForm.MsgLabel.Text = "Rack already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If RackTxt.Text = "" Then
                    MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    Dim conn As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim com As New SqlCommand("insert into RackHeadTbl
(RackName)
values(
@RRackName)", conn)

                    com.Parameters.Add("@RRackName", SqlDbType.VarChar).Value = RackTxt.Text

                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If

                    conn.Open()

                    Dim row As Integer = com.ExecuteNonQuery

                    If row = 1 Then

                    Else
                        MsgForm.MsgLabel.Text = "Error"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                    conn.Close()

                    If NewItemFrm.Visible = True Then
                        NewItemFrm.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.RackHeadTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.RackHeadTbl)

                        ' The old controls are disposed and new ones built from the designer. Load
                        ' is then run again to refill the list and reread the permission. The
                        ' shape is resized by hand because the form stays active, so Activated
                        ' does not fire again to do it.
                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewRackFrm_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height

                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0

                    ElseIf RackList.Visible = True Then
                        RackList.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        RackList.RackHeadTblTableAdapter.Fill(RackList.DordaFenDBDataSet.RackHeadTbl)

                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewRackFrm_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height

                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0

                    Else

                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewRackFrm_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height

                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ClearAndDisposeControls()
        ' The controls are copied to an array first, because disposing them while looping over
        ' Controls would change the collection during the loop. With no controls the array is
        ' empty and nothing is disposed.
        Dim old(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(old, 0)
        Me.Controls.Clear()
        For Each c As Control In old
            c.Dispose()
        Next
    End Sub

    Private Sub RackHeadTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RackHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the value in the focused control, EndEdit moves the pending row edit
        ' into the dataset, and UpdateAll then writes the changed rows to the database.
        Me.Validate()
        Me.RackHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub RackTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RackTxt.TextChanged
        ' Each Replace that removes a character raises TextChanged again; the nested pass finds
        ' nothing left to strip. The caret is put back where the typing left it.
        Dim caret As Integer = RackTxt.SelectionStart
        Dim lengthBefore As Integer = RackTxt.Text.Length
        RackTxt.Text = RackTxt.Text.Replace("""", "")
        RackTxt.Text = RackTxt.Text.Replace("'", "")
        RackTxt.Text = RackTxt.Text.Replace("!", "")
        RackTxt.Text = RackTxt.Text.Replace("%", "")
        RackTxt.Text = RackTxt.Text.Replace("*", "")
        RackTxt.Text = RackTxt.Text.Replace("`", "")
        ' Moves the caret back by the number of characters removed: typing into "ab'c" with the
        ' caret at 4 leaves "abc" with the caret at 3. Max keeps it from going below 0.
        RackTxt.SelectionStart = Math.Max(0, caret - (lengthBefore - RackTxt.Text.Length))
        If RackTxt.Text <> "" Then
            ' The text is pasted into a DataView filter expression, so the quote and wildcard
            ' characters removed above would change or break the Like pattern. An empty box
            ' removes the filter, so the full list shows again.
            RackHeadTblBindingSource.Filter = "RackName Like '%" & RackTxt.Text & "%'"
        Else
            RackHeadTblBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Puts focus in the name box once, then disables the timer so focus is not taken again.
        RackTxt.Focus()
        Timer1.Enabled = False
    End Sub
End Class
