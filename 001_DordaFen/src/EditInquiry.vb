' Edits one existing inquiry row, whose key comes from idtxt. On load, the form fills the status
' and ledger-head lookup tables using the connection string in Form1's DTConText, and it limits
' ledger heads to employees. Dragging MoveLbl moves the window. Saving needs every field filled
' in. It then writes each column with its own parameterized UPDATE on the shared connection,
' closes the form and enables InquiryMgmt's refresh timer.
Imports System.Data.SqlClient
Public Class EditInquiry

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl, and mousex/mousey hold the
    ''' cursor's offset from the window's top-left corner.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab point under the cursor. For example, with Left 100 and a press at
            ' screen X 130, mousex is 30, so a move to X 200 sets Left to 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used on both sides, so the offset does not depend on where the
        ' label sits inside the form.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub NewInquiry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set before each Fill so the adapter reads from the database
        ' named in Form1's DTConText.
        InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.InquiryStatusTblTableAdapter.Fill(Me.DordaFenDBDataSet.InquiryStatusTbl)
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        ' The filter sits on the binding source, so the table keeps all ledger rows while the
        ' bound controls show only Employee entries.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
    End Sub
    Private Sub NewInquiry_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Resized on every activation, so the rectangle covers the whole form even after a size
        ' change.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub updatebtn_Click(sender As Object, e As EventArgs) Handles updatebtn.Click
        ' Or evaluates every test, and any single empty field stops the save before anything is
        ' written.
        If InqAgent.Text = "" Or InqEmployee.Text = "" Or InqStatus.Text = "" Or inqEnquirer.Text = "" Or inqMobNo.Text = "" Or inqNotes.Text = "" Then
            MsgBox("Please Fill Compleatly")
        Else


            ' Each column goes in a separate UPDATE with no transaction, so if a later statement
            ' throws, the columns already written stay changed.
            con.ConnectionString = Form1.DTConText.Text
            ' Closing first means Open will not throw on a connection left open by an earlier
            ' step.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            ' CreateCommand gives a new command, so parameters from the previous UPDATE do not
            ' pile up on it.
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqDate = @inqDate where inqListID = @inqListID"
            ' The date is sent as a month-first text string rather than a date value.
            cmd.Parameters.AddWithValue("@inqDate", inqDate.Value.ToString("MM/dd/yyyy"))
            ' Every UPDATE below targets the row by the key text in idtxt.
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()


            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqAgent = @inqAgent where inqListID = @inqListID"
            cmd.Parameters.AddWithValue("@inqAgent", InqAgent.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqSalesMan = @inqSalesMan where inqListID = @inqListID"
            ' The employee chosen on the form is stored in the inqSalesMan column.
            cmd.Parameters.AddWithValue("@inqSalesMan", InqEmployee.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqStatus = @inqStatus where inqListID = @inqListID"
            cmd.Parameters.AddWithValue("@inqStatus", InqStatus.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqCustomer = @inqCustomer where inqListID = @inqListID"
            ' The enquirer text is stored in the inqCustomer column.
            cmd.Parameters.AddWithValue("@inqCustomer", inqEnquirer.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqMobile = @inqMobile where inqListID = @inqListID"
            cmd.Parameters.AddWithValue("@inqMobile", inqMobNo.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update InquiryListTbl SET inqNotes = @inqNotes where inqListID = @inqListID"
            cmd.Parameters.AddWithValue("@inqNotes", inqNotes.Text)
            cmd.Parameters.AddWithValue("@inqListID", idtxt.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            ' The timer is enabled on InquiryMgmt's default instance after this form has closed.
            Me.Close()
            InquiryMgmt.refreshtimer.Enabled = True
        End If

    End Sub
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' ShowDialog blocks until NewStatus closes. The status list on this form is filled only at
        ' load.
        NewStatus.ShowDialog()
    End Sub

End Class
