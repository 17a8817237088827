''' <summary>
''' Sets the PIN of an employee (LedgerHeadTbl.EmployeePIN), the number EmployeeSelection finds an
''' employee by. Opened by admins from MdiMainFrm. A PIN is used by one employee only.
''' </summary>
Public Class EmployeePIN

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset inside the form while it is dragged.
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

    Private Sub EmployeePIN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DropDownList allows only names from the loaded list, and the PIN box shows mask
        ' characters instead of the digits typed.
        EmployeeCmb.DropDownStyle = ComboBoxStyle.DropDownList
        PINTxt.UseSystemPasswordChar = True
        Dim Employees As New DataTable
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "SELECT LedName FROM LedgerHeadTbl WHERE LedLedgerType = @Type ORDER BY LedName"
            cmd.Parameters.AddWithValue("@Type", "Employee")
            ' Fill opens and closes the connection itself, so no Open is needed. Only ledger rows
            ' whose type is Employee are listed, sorted by name.
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Employees)
        End Using
        EmployeeCmb.DisplayMember = "LedName"
        EmployeeCmb.DataSource = Employees
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' MsgForm is shown modeless, so the handler returns while the message is still on screen,
        ' and TopMost keeps it above this form.
        If EmployeeCmb.Text = "" Or PINTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleately"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            ' The selected employee is excluded, so saving the PIN they already have passes, while
            ' a PIN held by any other ledger row blocks the save.
            cmd.CommandText = "SELECT LedName FROM LedgerHeadTbl WHERE EmployeePIN = @PIN and LedName <> @LedName"
            cmd.Parameters.AddWithValue("@PIN", PINTxt.Text)
            cmd.Parameters.AddWithValue("@LedName", EmployeeCmb.Text)
            If cmd.ExecuteScalar() IsNot Nothing Then
                MsgForm.MsgLabel.Text = "This PIN is used by another employee."
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            End If
            ' The same command is reused, so the @PIN and @LedName values attached for the check
            ' above also feed this update.
            cmd.CommandText = "UPDATE LedgerHeadTbl SET EmployeePIN = @PIN WHERE LedName = @LedName"
            cmd.ExecuteNonQuery()
        End Using

        ' Only the PIN box is cleared, and the chosen employee stays selected.
        PINTxt.Text = ""
        MsgForm.MsgLabel.Text = "PIN saved."
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub
End Class
