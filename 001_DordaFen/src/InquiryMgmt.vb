' A borderless form that lists inquiry statuses, counts the inquiries in each status for the
' current branch, and shows the inquiries of the selected status in a second grid. Refreshing
' fills the status table, then steps the binding source through every row, runs a COUNT query for
' each status and writes the result into that row's second cell. Entering a status cell reloads
' the inquiry grid, filtered by that status and by the branch label on MdiMainFrm. Deletes run SQL
' directly and then enable refreshtimer, which refreshes once and switches itself off. Connection
' strings are read from Form1.DTConText or MdiMainFrm.DTConText, so those forms must already hold
' a usable one.
Imports System.Data.SqlClient
Public Class InquiryMgmt

    Dim cndcon As New SqlConnection
    Dim cndcmd As New SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, so the form moves without jumping.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' Created on the first WhatsApp click, reused after that, and disposed when the form closes.
    ''' </summary>
    Private whatsappadd As WebBrowser

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' For example, if Left is 100 and the cursor was at 130 on press, mousex is 30; when
            ' the cursor reaches 180, Left becomes 150.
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

    Private Sub InquiryMgmt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string is replaced at run time before every Fill.
        Me.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.InquiryStatusTblTableAdapter.Fill(Me.DordaFenDBDataSet.InquiryStatusTbl)

        ' Load reuses the refresh routine so the per-branch counts are filled in from the start.
        refreshBtn_Click(sender, e)
    End Sub

    Private Sub InquiryMgmt_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the background shape over the whole form each time the form is activated, so
        ' it follows any change of size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub InquiryMgmt_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If whatsappadd IsNot Nothing Then
            whatsappadd.Dispose()
            whatsappadd = Nothing
        End If
    End Sub

    Private Sub InquiryStatusTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles InquiryStatusTblBindingNavigatorSaveItem.Click
        ' Validate commits a pending cell edit and EndEdit pushes it into the DataTable; only then
        ' does UpdateAll see the change.
        Me.Validate()
        Me.InquiryStatusTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        NewInquiry.MdiParent = MdiMainFrm
        NewInquiry.Show()
    End Sub

    Private Sub refreshtimer_Tick(sender As Object, e As EventArgs) Handles refreshtimer.Tick
        refreshBtn_Click(sender, e)
        ' Disabling the timer after one tick turns it into a one-shot delayed refresh.
        refreshtimer.Enabled = False
    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        Me.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.InquiryStatusTblTableAdapter.Fill(Me.DordaFenDBDataSet.InquiryStatusTbl)

        ' The loop below runs RowCount times; with 3 grid rows Rowscount is 4 and a goes from 1 to
        ' 3. With no rows it does not run.
        Dim Rowscount As Integer = InquiryStatusTblDataGridView.RowCount + 1
        InquiryStatusTblBindingSource.MoveFirst()

        ' Each pass works on CurrentRow, which follows the binding source position, so MoveFirst
        ' before the loop and MoveNext at its end walk it through every status.
        For a As Integer = 1 To CInt(Val(Rowscount)) - 1

            cndcon.ConnectionString = Form1.DTConText.Text
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            If cndcon.State = ConnectionState.Open Then
                cndcon.Close()
            End If
            cndcon.Open()
            cndcmd = cndcon.CreateCommand
            cndcmd.CommandType = CommandType.Text
            ' The count is limited to the branch shown on MdiMainFrm, so other branches' inquiries
            ' are not included.
            cndcmd.CommandText = "Select COUNT(inqListID) From InquiryListTbl Where inqStatus = @status And inqBranch = @branch;"
            cndcmd.Parameters.AddWithValue("@status", Convert.ToString(InquiryStatusTblDataGridView.CurrentRow.Cells(0).Value))
            cndcmd.Parameters.AddWithValue("@branch", Convert.ToString(MdiMainFrm.branchlbl.Text))
            cndcmd.ExecuteNonQuery()
            Dim strtname As String
            Dim cndsdr As SqlDataReader = cndcmd.ExecuteReader()
            ' COUNT returns one row even when nothing matches, so a zero is written as "0" into
            ' the count cell.
            If cndsdr.Read() Then
                strtname = cndsdr(0).ToString
                InquiryStatusTblDataGridView.CurrentRow.Cells(1).Value = strtname
            End If
            ' Closing the connection also ends the reader, which lets the next pass reopen the
            ' connection.
            cndcon.Close()

            InquiryStatusTblBindingSource.MoveNext()
        Next
        InquiryStatusTblBindingSource.MoveFirst()
    End Sub

    Private Sub FillByinqStatusinqBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByinqStatusinqBranchToolStripButton.Click
        Try
            ' Filters by whatever is typed in the two toolstrip boxes instead of the grid
            ' selection and branch label.
            Me.InquiryListTblTableAdapter.FillByinqStatusinqBranch(Me.DordaFenDBDataSet.InquiryListTbl, InqStatusToolStripTextBox.Text, InqBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub InquiryStatusTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles InquiryStatusTblDataGridView.CellContentClick

    End Sub

    Private Sub InquiryStatusTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles InquiryStatusTblDataGridView.CellEnter

        Me.InquiryListTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads only the inquiries whose status equals the title in cell 0 of the current status
        ' row and whose branch equals the branch label.
        Me.InquiryListTblTableAdapter.FillByinqStatusinqBranch(Me.DordaFenDBDataSet.InquiryListTbl, CStr(InquiryStatusTblDataGridView.CurrentRow.Cells(0).Value), MdiMainFrm.branchlbl.Text)

    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        EditInquiry.MdiParent = MdiMainFrm
        EditInquiry.Show()
        ' The form is shown first and then filled; columns map as 0 enquirer, 1 date, 2 agent, 3
        ' employee, 4 status, 5 mobile, 6 notes, 7 record id.
        EditInquiry.inqDate.Value = CDate(InquiryListTblDataGridView.CurrentRow.Cells(1).Value)
        EditInquiry.InqAgent.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(2).Value)
        EditInquiry.InqEmployee.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(3).Value)
        EditInquiry.InqStatus.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(4).Value)
        EditInquiry.inqEnquirer.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(0).Value)
        EditInquiry.inqMobNo.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(5).Value)
        EditInquiry.inqNotes.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(6).Value)
        EditInquiry.idtxt.Text = CStr(InquiryListTblDataGridView.CurrentRow.Cells(7).Value)
    End Sub

    Private Sub InqAgentLabel1_Click(sender As Object, e As EventArgs) Handles InqAgentLabel1.Click

    End Sub

    Private Sub InqSalesManLabel1_Click(sender As Object, e As EventArgs) Handles InqSalesManLabel1.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opened modally, unlike the edit forms, which are MDI children.
        NewStatus.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        EditStatus.MdiParent = MdiMainFrm
        EditStatus.Show()
        ' Hands the selected status title to the edit form.
        EditStatus.masterstatus.Text = CStr(InquiryStatusTblDataGridView.CurrentRow.Cells(0).Value)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim deltest As String
        ' Only Yes acts; No and Cancel leave everything unchanged.
        Select Case MsgBox("Do You Want To Delete This ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then
                    con2.Close()

                End If
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                ' Checks whether any inquiry uses this status, in any branch, because this query
                ' has no branch filter.
                cmd2.CommandText = "Select inqStatus FROM InquiryListTbl WHERE inqStatus = @status"
                cmd2.Parameters.AddWithValue("@status", Convert.ToString(InquiryStatusTblDataGridView.CurrentRow.Cells(0).Value))
                cmd2.ExecuteNonQuery()
                Dim dr2 As SqlDataReader
                dr2 = cmd2.ExecuteReader()
                If dr2.Read() Then
                    deltest = dr2.Item(0).ToString

                End If
                con2.Close()
                ' If no row was read, deltest stays Nothing, which VB compares as equal to "", so
                ' the status is deleted; any matching inquiry blocks the delete.
                If deltest <> "" Then
                    MsgBox("Cant Delete, This item connected with Inquries.")
                Else
                    ' The delete connection string comes from MdiMainFrm with a Persist Security
                    ' Info setting appended.
                    con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con6.State = ConnectionState.Open Then
                        con6.Close()
                    End If
                    con6.Open()
                    cmd6 = con6.CreateCommand
                    cmd6.CommandType = CommandType.Text
                    ' Statuses are matched by title, the same value shown in cell 0.
                    cmd6.CommandText = "delete FROM InquiryStatusTbl where inqTittle = @title"
                    cmd6.Parameters.AddWithValue("@title", Convert.ToString(InquiryStatusTblDataGridView.CurrentRow.Cells(0).Value))
                    cmd6.ExecuteNonQuery()

                    con6.Close()
                    ' The refresh is deferred to refreshtimer's tick instead of being called here.
                    refreshtimer.Enabled = True
                End If
            Case MsgBoxResult.Cancel

            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        Select Case MsgBox("Do You Want To Delete This ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If con6.State = ConnectionState.Open Then
                    con6.Close()
                End If
                con6.Open()
                cmd6 = con6.CreateCommand
                cmd6.CommandType = CommandType.Text
                cmd6.CommandText = "delete FROM InquiryListTbl where inqListID = @id"
                ' Cell 7 holds the inquiry id, the same column EditBtn passes to idtxt.
                cmd6.Parameters.AddWithValue("@id", Convert.ToString(InquiryListTblDataGridView.CurrentRow.Cells(7).Value))
                cmd6.ExecuteNonQuery()

                con6.Close()
                refreshtimer.Enabled = True
            Case MsgBoxResult.Cancel

            Case MsgBoxResult.No

        End Select

    End Sub

    ''' <summary>
    ''' The checkbox shows or hides the three status-management buttons together.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Button2.Visible = True
            Button3.Visible = True
            Button5.Visible = True
        Else
            Button2.Visible = False
            Button3.Visible = False
            Button5.Visible = False
        End If
    End Sub

    Private Sub WhatsAppBtn_Click(sender As Object, e As EventArgs) Handles WhatsAppBtn.Click
        Try

            If whatsappadd Is Nothing Then
                whatsappadd = New WebBrowser
            End If
            ' The URI takes the phone number from InqMobileLabel1 and the message from the
            ' button's own caption, with spaces turned into plus signs; navigating passes it to
            ' whatever handles the whatsapp scheme.
            whatsappadd.Navigate("whatsapp://send?phone=" & InqMobileLabel1.Text & "&text=" & WhatsAppBtn.Text.Replace(" ", "+") & "")
            ' Timer1 later presses Enter so the prepared message gets sent.
            Timer1.Start()

        Catch ex As Exception
            ' Stopping the timer on failure keeps a stray Enter from being sent.
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A Static Object keeps its value between ticks; it starts as Nothing, and Nothing + 1
        ' gives 1.
        Static time As Object
        time = time + 1
        ' On the tenth tick Enter goes to whichever window has focus; resetting to 0 lets the next
        ' WhatsApp click count from the start again.
        If time = 10 Then
            SendKeys.Send("{ENTER}")
            Timer1.Stop()
            time = 0
        End If
    End Sub
End Class
