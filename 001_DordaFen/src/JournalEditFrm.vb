''' <summary>
''' Edits one journal line. On load it fills LedgerHeadTbl using the connection string held in
''' Form1's DTConText. Panel2 acts as a drag handle for moving the window. AddBtn refuses posting
''' dates that fall inside a locked statement period on either account. Otherwise it copies the
''' entered values into the current row of the visible journal grid, JournalAdvFrm or Journalfrm3,
''' and closes.
''' </summary>
Public Class JournalEditFrm
    ''' <summary>
    ''' Drag is true only between mouse-down and mouse-up on Panel2. Mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' The form moves so the grab point stays under the cursor. Example: with Left at 100
            ' and a press at screen X 130, mousex is 30, so moving the cursor to X 200 sets Left
            ' to 170.
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub JournalEditFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string has to be assigned before Fill runs. It is read from a control on
        ' Form1, so Form1 must already exist.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub JournalEditFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the border shape is resized to the current form size each
        ' time.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' Each account has its own lock status and date pair. A posting date on or before a locked
        ' date is rejected. Example: locked through day 10, posting on day 10 fails, posting on
        ' day 11 passes.
        If LedStatementLockStatusTextBox.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")
        ElseIf LedStatementLockStatusTextBox1.Text = "Locked" And PostingDate.Value.Date <= LedStatementLockDateDateTimePicker1.Value.Date Then
            MsgBox("Cant add on this date, Statement locked on this account.")
        Else
            ' Cells are addressed by index, so the grid's column order must match these positions.
            ' This form also receives both dates and the cheque number.
            If JournalAdvFrm.Visible = True = True Then
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(5).Value = VCDate.Value
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(6).Value = PostingDate.Value
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = PayFromCombo.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerCombo.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = DescriptionTxt.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = AmountTxt.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text
                JournalAdvFrm.LedgerVoucherTBLDataGridView.CurrentRow.Cells(18).Value = ChqNoTxt.Text

                Me.Close()
            End If

            ' This grid gets no dates or cheque number. If neither form is visible, nothing is
            ' written and this form stays open.
            If Journalfrm3.Visible = True Then
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(8).Value = PayFromCombo.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(9).Value = LedgerCombo.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(10).Value = LedLedgerTypeTextBox.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(11).Value = LedgerUnderTextBox.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(12).Value = DescriptionTxt.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(13).Value = AmountTxt.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(16).Value = LedLedgerTypeTextBox1.Text
                Journalfrm3.LedgerVoucherTBLDataGridView.CurrentRow.Cells(17).Value = LedgerUnderTextBox1.Text
                Me.Close()
            End If
        End If
    End Sub
End Class
