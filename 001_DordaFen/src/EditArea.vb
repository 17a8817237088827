Imports System.Data.SqlClient

Public Class EditArea

    ''' <summary>
    ''' Reused for each of the three updates in SaveAndNew_Click; its connection string is set again
    ''' from Form1.DTConText.Text before every open.
    ''' </summary>
    Private con As New SqlConnection
    Private cmd As New SqlCommand

    ''' <summary>
    ''' Used only for the duplicate-name lookup, so that query runs on its own connection.
    ''' </summary>
    Private con2 As New SqlConnection
    Private cmd2 As New SqlCommand

#Region "For Moving Form"
    'Code for form move
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor: if Left was 100
            ' and the cursor was at X 150 on mouse down, mousex is 50, and a cursor at X 200 moves
            ' Left to 150.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True 'Sets drag to true when mouse is pressed
        mousex = Cursor.Position.X - Left 'Sets variables
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False 'Sets drag to false, so when the mouse moves nothing happens
        Refresh() 'Refreshes the form
    End Sub
    'End of move code
#End Region

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub EditArea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        ' The binding source shows only ledger heads whose LedLedgerType is 'Employee'.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
    End Sub

    Private Sub EditArea_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape over the whole form again each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        If TextBox1.Text = "" Then
            MsgBox("Empty Text")
        Else
            Dim r As String = TextBox1.Text
            ' Only the first and last characters are tested, so " North" or "North " is rejected
            ' but inner spaces pass.
            Dim c As String = Strings.Left(r, 1)
            Dim s As String = TextBox1.Text
            Dim l As String = Strings.Right(s, 1)
            If c = " " Or l = " " Then
                ErrorUnwantedSpaces.ShowDialog()

            Else
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If

                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select PartyAreaName FROM AreaPartyTBL WHERE PartyAreaName = @PartyAreaName"
                cmd2.Parameters.AddWithValue("@PartyAreaName", TextBox1.Text)
                ' The lookup query runs here and again as a reader on the next line; only the
                ' reader's first row is used.
                cmd2.ExecuteNonQuery()
                Dim dr2 As SqlDataReader = cmd2.ExecuteReader
                ' Stays Nothing when no row matches, and in Visual Basic Nothing compares equal to
                ' "", so a new name counts as free.
                Dim bc As String = Nothing
                If dr2.Read Then
                    bc = dr2.Item(0).ToString
                End If
                con2.Close()

                ' A match blocks the save only when the name was changed, so saving with the
                ' unchanged name (for a driver change) passes.
                If bc <> "" And TextBox1.Text <> oldarea.Text Then
                    MsgBox("This Area Already Exist.")
                Else
                    Me.Cursor = Cursors.WaitCursor

                    con.ConnectionString = Form1.DTConText.Text
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If

                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' Transactions are renamed first so they keep pointing at the area after the
                    ' AreaPartyTBL row is renamed below.
                    cmd.CommandText = "Update TransactionsTBL SET MArea = @NewArea where MArea = @OldArea"
                    cmd.Parameters.AddWithValue("@NewArea", TextBox1.Text)
                    cmd.Parameters.AddWithValue("@OldArea", oldarea.Text)
                    cmd.ExecuteNonQuery()
                    con.Close()

                    con.ConnectionString = Form1.DTConText.Text
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If

                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "Update AreaPartyTBL SET PartyAreaName = @NewArea where PartyAreaName = @OldArea"
                    cmd.Parameters.AddWithValue("@NewArea", TextBox1.Text)
                    cmd.Parameters.AddWithValue("@OldArea", oldarea.Text)
                    cmd.ExecuteNonQuery()
                    con.Close()

                    con.ConnectionString = Form1.DTConText.Text
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If

                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' This matches on the new name, so it must run after the rename; placed
                    ' earlier it would find no row when the name changes.
                    cmd.CommandText = "Update AreaPartyTBL SET PartyAreaDelDriver = @Driver where PartyAreaName = @NewArea"
                    cmd.Parameters.AddWithValue("@Driver", ComboBox1.Text)
                    cmd.Parameters.AddWithValue("@NewArea", TextBox1.Text)
                    cmd.ExecuteNonQuery()
                    con.Close()

                    Me.Cursor = Cursors.Default

                    ' Reloads the area list form's table so it shows the new name and driver.
                    AreaList.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    AreaList.AreaPartyTBLTableAdapter.Fill(AreaList.DordaFenDBDataSet.AreaPartyTBL)

                    Me.Close()
                End If
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Quote, apostrophe, exclamation mark, percent sign, asterisk and backtick are removed as
        ' they are typed or pasted, so the saved name never contains them.
        TextBox1.Text = TextBox1.Text.Replace(Chr(34), "")
        TextBox1.Text = TextBox1.Text.Replace("'", "")
        TextBox1.Text = TextBox1.Text.Replace("!", "")
        TextBox1.Text = TextBox1.Text.Replace("%", "")
        TextBox1.Text = TextBox1.Text.Replace("*", "")
        TextBox1.Text = TextBox1.Text.Replace("`", "")
    End Sub
End Class
