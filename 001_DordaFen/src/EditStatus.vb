' Renames an inquiry status in the database. It reads the new name from StatusTxt and the old name
' from masterstatus, and it connects using the string in Form1.DTConText, so all of these must be
' set before saving. Saving first rejects leading or trailing spaces and names that already exist
' in InquiryStatusTbl. It then renames the status on every inquiry and on the status row itself.
' Finally it reloads the status data and turns on InquiryMgmt's refresh timer. Dragging MoveLbl
' moves the window.
Imports System.Data
Imports System.Data.SqlClient
Public Class EditStatus
    ''' <summary>
    ''' One connection and one command are reused for every query, and the connection string is
    ''' assigned again before each reopen.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            ' Subtracting the stored offset keeps the grab point under the cursor; for example, a
            ' cursor at X 500 with an offset of 40 puts the form's left edge at 460.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub NewStatus_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches RectangleShape2 over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        Dim CheckBE As String = StatusTxt.Text
        ' Only the first and last characters are tested, so spaces inside the name are allowed,
        ' and an empty text passes on to the empty check further down.
        Dim CheckF As String = Strings.Left(CheckBE, 1)
        Dim CheckEN As String = StatusTxt.Text
        Dim CheckL As String = Strings.Right(CheckEN, 1)

        If CheckF = " " Or CheckL = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else

            Dim CheckStatus As String = Nothing

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Select inqTittle FROM InquiryStatusTbl WHERE inqTittle = @Status"
            cmd.Parameters.AddWithValue("@Status", StatusTxt.Text)
            cmd.ExecuteNonQuery()

            Dim DR As SqlDataReader
            DR = cmd.ExecuteReader
            ' CheckStatus stays Nothing when no row matches, so the duplicate test below fails and
            ' the save goes on.
            If DR.Read Then
                CheckStatus = DR.Item(0).ToString
            End If
            con.Close()

            If StatusTxt.Text <> "" AndAlso StatusTxt.Text = CheckStatus Then
                MsgBox("Status already exist")
            Else

                If StatusTxt.Text = "" Then
                    MsgBox("Please Fill Compleatly")
                Else
                    con.ConnectionString = Form1.DTConText.Text
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    ' Inquiries are moved to the new name before the status row is renamed, and
                    ' both updates match on the old name in masterstatus.
                    cmd.CommandText = "Update InquiryListTbl SET inqStatus = @NewStatus where inqStatus = @OldStatus"
                    cmd.Parameters.AddWithValue("@NewStatus", StatusTxt.Text)
                    cmd.Parameters.AddWithValue("@OldStatus", masterstatus.Text)
                    cmd.ExecuteNonQuery()

                    con.Close()

                    con.ConnectionString = Form1.DTConText.Text
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "Update InquiryStatusTbl SET inqTittle = @NewStatus where inqTittle = @OldStatus"
                    cmd.Parameters.AddWithValue("@NewStatus", StatusTxt.Text)
                    cmd.Parameters.AddWithValue("@OldStatus", masterstatus.Text)
                    cmd.ExecuteNonQuery()

                    con.Close()

                    '-------------refresh statusdatagrid  ---------
                    InquiryMgmt.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Refills the status table in EditInquiry's dataset so the grid shows the
                    ' renamed status.
                    InquiryMgmt.InquiryStatusTblTableAdapter.Fill(EditInquiry.DordaFenDBDataSet.InquiryStatusTbl)

                    Me.Close()
                    StatusTxt.Text = ""

                    ' Enabling the timer lets InquiryMgmt refresh its own lists after this form
                    ' closes.
                    InquiryMgmt.refreshtimer.Enabled = True


                End If
            End If

        End If
    End Sub

End Class
