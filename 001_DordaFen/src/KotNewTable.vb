''' <summary>
''' Adds a table (Dine In) or a chair / location (Split Dine) to the floor shown in TableLBL, as
''' an order row of KOTfrm's kind with status Vacant, which KOTfrm shows as a free table. KOTfrm sets
''' the caption (Button1) and the floor before the form is used.
''' </summary>
Public Class KotNewTable

    ''' <summary>
    ''' drag, mousex and mousey hold the cursor's offset from the form's top-left corner, taken on
    ''' mouse down, so the form can be dragged by MoveLbl.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor: if the
            ' form's Left is 450 and the cursor is at X 500 on mouse down, mousex is 50, and a
            ' cursor at X 520 moves Left to 470.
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

    Private Sub TableTxt_TextChanged(sender As Object, e As EventArgs) Handles TableTxt.TextChanged
        ' Strips double and single quotes, !, %, * and backtick as they are typed or pasted.
        TableTxt.Text = System.Text.RegularExpressions.Regex.Replace(TableTxt.Text, "[""'!%*`]", "")
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Leading or trailing spaces are rejected rather than trimmed, so the stored name is
        ' exactly what was typed.
        If TableTxt.Text <> TableTxt.Text.Trim Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        If TableTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleately"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            ' A name must be unique only within one kind, branch and floor; the same name may
            ' exist on another floor or branch.
            cmd.CommandText = "SELECT OrderName FROM OrderMgmt WHERE OrderName = @OrderName and OrderType = @OrderType and OrderBranch = @OrderBranch and OrderFloor = @OrderFloor"
            cmd.Parameters.AddWithValue("@OrderName", TableTxt.Text)
            cmd.Parameters.AddWithValue("@OrderType", KOTfrm.SelectionTittle.Text)
            cmd.Parameters.AddWithValue("@OrderBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@OrderFloor", TableLBL.Text)
            If cmd.ExecuteScalar() IsNot Nothing Then
                MsgForm.MsgLabel.Text = "This " + Button1.Text + " Already Exist."
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            End If

            ' The insert reuses the lookup's command and its four parameters, so it stores the
            ' same values that were checked.
            cmd.CommandText = "INSERT INTO OrderMgmt (OrderName, OrderType, OrderBranch, OrderFloor, OrderStatus) VALUES (@OrderName, @OrderType, @OrderBranch, @OrderFloor, 'Vacant')"
            cmd.ExecuteNonQuery()
        End Using

        ' Reloads KOTfrm's tables of this kind and floor.
        If KOTfrm.SelectionTittle.Text = "Split Dine" Then
            KOTfrm.SplitDineIn.PerformClick()
        Else
            KOTfrm.dineinbtn.PerformClick()
        End If
        Me.Close()
    End Sub
End Class
