' A form for entering one new inquiry, backed by SQL Server. On load it fills the inquiry status
' lookup and the ledger head lookup from the connection string in Form1's text box. Both save
' buttons check that six fields are filled, then insert one InquiryListTbl row using a
' parameterized command on MdiMainFrm's connection string. Leaving the mobile box looks that
' number up in the same table. Closing re-enables InquiryMgmt's refresh timer, and the form is
' dragged by holding MoveLbl.
Imports System.Data.SqlClient

Public Class NewInquiry
    ''' <summary>
    ''' These fields are used only by the mobile lookup. The save handlers declare their own local
    ''' con and cmd, which hide these.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand


    ''' <summary>
    ''' drag is set on mouse down over MoveLbl and cleared on mouse up. mousex and mousey hold the
    ''' cursor's screen offset from the form's top-left corner.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Example: the form is at Left 100 and the press happens at cursor X 130, so mousex is 30.
        ' When the cursor moves to X 180, Left becomes 150 and the grabbed point stays under the
        ' cursor.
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

    Private Sub NewInquiry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill, so each adapter reads from the database named
        ' in Form1.
        Me.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.InquiryStatusTblTableAdapter.Fill(Me.DordaFenDBDataSet.InquiryStatusTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        ' The binding source exposes only ledger heads whose LedLedgerType is 'Employee'.
        LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
    End Sub

    Private Sub NewInquiry_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' RectangleShape2 is resized on every activation, so it always covers the form's current
        ' size.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
        ' The timer is re-enabled after Close whether or not anything was saved.
        InquiryMgmt.refreshtimer.Enabled = True
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        ' Or evaluates all six comparisons, and any empty box stops the save. The date picker is
        ' not checked.
        If InqAgent.Text = "" Or InqEmployee.Text = "" Or InqStatus.Text = "" Or inqEnquirer.Text = "" Or inqMobNo.Text = "" Or inqNotes.Text = "" Then
            MsgBox("Please Fill Compleatly")
        Else
            ' This connection string comes from MdiMainFrm, while the load and the lookup use
            ' Form1's.
            Dim con As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmd As New SqlCommand("insert into InquiryListTbl
(inqDate,
inqBranch,
inqAgent,
inqSalesMan,
inqStatus,
inqCustomer,
inqMobile,
inqNotes)

values(

@iinqDate,
@iinqBranch,
@iinqAgent,
@iinqSalesMan,
@iinqStatus,
@iinqCustomer,
@iinqMobile,
@iinqNotes)", con)

            cmd.Parameters.Add("@iinqDate", SqlDbType.Date).Value = inqDate.Value
            ' The branch is taken from MdiMainFrm's label rather than from this form.
            cmd.Parameters.Add("@iinqBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd.Parameters.Add("@iinqAgent", SqlDbType.VarChar).Value = InqAgent.Text
            cmd.Parameters.Add("@iinqSalesMan", SqlDbType.VarChar).Value = InqEmployee.Text
            cmd.Parameters.Add("@iinqStatus", SqlDbType.VarChar).Value = InqStatus.Text
            cmd.Parameters.Add("@iinqCustomer", SqlDbType.VarChar).Value = inqEnquirer.Text
            cmd.Parameters.Add("@iinqMobile", SqlDbType.VarChar).Value = inqMobNo.Text
            cmd.Parameters.Add("@iinqNotes", SqlDbType.VarChar).Value = inqNotes.Text


            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            Try
                con.Open()


                Dim rowaffect As Integer
                rowaffect = cmd.ExecuteNonQuery
                ' Only an affected-row count other than 1 shows a message, so a successful insert
                ' is silent.
                If rowaffect = 1 Then
                Else
                    MsgBox("Error")
                End If
            Finally
                ' Finally closes and disposes the connection even if Open or ExecuteNonQuery
                ' throws. The exception still propagates, so the Close below is then skipped.
                con.Close()
                con.Dispose()
            End Try
            ' The form closes after the attempt, even when "Error" was shown.
            Me.Close()
            InquiryMgmt.refreshtimer.Enabled = True
        End If
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If InqAgent.Text = "" Or InqEmployee.Text = "" Or InqStatus.Text = "" Or inqEnquirer.Text = "" Or inqMobNo.Text = "" Or inqNotes.Text = "" Then
            MsgBox("Please Fill Compleatly")
        Else
            Dim con As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmd As New SqlCommand("insert into InquiryListTbl
(inqDate,
inqBranch,
inqAgent,
inqSalesMan,
inqStatus,
inqCustomer,
inqMobile,
inqNotes)

values(

@iinqDate,
@iinqBranch,
@iinqAgent,
@iinqSalesMan,
@iinqStatus,
@iinqCustomer,
@iinqMobile,
@iinqNotes)", con)

            cmd.Parameters.Add("@iinqDate", SqlDbType.Date).Value = inqDate.Value
            cmd.Parameters.Add("@iinqBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd.Parameters.Add("@iinqAgent", SqlDbType.VarChar).Value = InqAgent.Text
            cmd.Parameters.Add("@iinqSalesMan", SqlDbType.VarChar).Value = InqEmployee.Text
            cmd.Parameters.Add("@iinqStatus", SqlDbType.VarChar).Value = InqStatus.Text
            cmd.Parameters.Add("@iinqCustomer", SqlDbType.VarChar).Value = inqEnquirer.Text
            cmd.Parameters.Add("@iinqMobile", SqlDbType.VarChar).Value = inqMobNo.Text
            cmd.Parameters.Add("@iinqNotes", SqlDbType.VarChar).Value = inqNotes.Text


            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            Try
                con.Open()


                Dim rowaffect As Integer
                rowaffect = cmd.ExecuteNonQuery
                If rowaffect = 1 Then
                Else
                    MsgBox("Error")
                End If
            Finally
                con.Close()
                con.Dispose()
            End Try
            ' The form stays open after this save. Only the enquirer, mobile and notes are
            ' cleared, so the date, agent, employee and status carry over to the next entry.
            inqEnquirer.Text = ""
            inqMobNo.Text = ""
            inqNotes.Text = ""

        End If
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' ShowDialog blocks until NewStatus closes. The status list on this form is not refilled
        ' afterwards.
        NewStatus.ShowDialog()
    End Sub

    Private Sub inqMobNo_TextChanged(sender As Object, e As EventArgs) Handles inqMobNo.TextChanged

    End Sub

    Private Sub inqMobNo_LostFocus(sender As Object, e As EventArgs) Handles inqMobNo.LostFocus
        ' This handler uses the shared con and cmd fields and Form1's connection string.
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Select inqMobile FROM InquiryListTbl WHERE inqMobile = @inqMobile"
        cmd.Parameters.AddWithValue("@inqMobile", inqMobNo.Text)
        cmd.ExecuteNonQuery()

        ' Only the first matching row is read. inqmob stays Nothing when the number is not in the
        ' table.
        Dim sdr As SqlDataReader = cmd.ExecuteReader()
        Dim inqmob As String
        If sdr.Read() Then
            inqmob = sdr.Item(0).ToString()
        End If
        con.Close()
        ' A match only shows a warning: the number stays in the box and saving is not blocked.
        If inqmob IsNot Nothing AndAlso inqMobNo.Text = inqmob Then
            MsgBox("This mobile number already exist.")
        End If
    End Sub
End Class
