''' <summary>
''' Adds an inquiry status (InquiryStatusTbl). Shown as a dialog from InquiryMgmt, NewInquiry and
''' EditInquiry; their status lists are refilled after saving.
''' </summary>
Public Class NewStatus

    ''' <summary>
    ''' Set only from a MouseDown on MoveLbl until the MouseUp; while it is false, MouseMove leaves
    ''' the form where it is.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the offsets stored on MouseDown keeps the cursor at the same point on
            ' the form: with Left 100 and the cursor at X 130 on the press, mousex is 30, and a
            ' cursor at X 200 then puts Left at 170.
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
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        ' Any leading or trailing whitespace fails this test, including text made only of spaces,
        ' so the empty check below is reached only by text that is truly empty.
        If StatusTxt.Text <> StatusTxt.Text.Trim Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If
        If StatusTxt.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "Select inqTittle FROM InquiryStatusTbl WHERE inqTittle = @Status"
            cmd.Parameters.AddWithValue("@Status", StatusTxt.Text)
            ' ExecuteScalar returns Nothing when no row matches, so an existing row with the same
            ' title stops the save; leaving here still closes the connection through the Using
            ' block.
            If cmd.ExecuteScalar() IsNot Nothing Then
                MsgBox("This Status Already Exist.")
                Exit Sub
            End If
            ' The same command is reused, so the @Status parameter added for the lookup still
            ' supplies the title; the count starts at 0.
            cmd.CommandText = "INSERT INTO InquiryStatusTbl (inqTittle, inqCount) VALUES (@Status, 0)"
            cmd.ExecuteNonQuery()
        End Using

        ' Only forms currently shown are refilled. Each one takes the connection string from
        ' Form1.DTConText first, so the fill reads the database the insert wrote to.
        If InquiryMgmt.Visible = True Then
            InquiryMgmt.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            InquiryMgmt.InquiryStatusTblTableAdapter.Fill(InquiryMgmt.DordaFenDBDataSet.InquiryStatusTbl)
            InquiryMgmt.refreshtimer.Enabled = True
        End If
        If NewInquiry.Visible = True Then
            NewInquiry.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            NewInquiry.InquiryStatusTblTableAdapter.Fill(NewInquiry.DordaFenDBDataSet.InquiryStatusTbl)
        End If
        If EditInquiry.Visible = True Then
            EditInquiry.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            EditInquiry.InquiryStatusTblTableAdapter.Fill(EditInquiry.DordaFenDBDataSet.InquiryStatusTbl)
        End If
        StatusTxt.Text = ""
        Me.Close()
    End Sub
End Class
