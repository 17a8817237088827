''' <summary>
''' A dialog that edits reminder values in cells 103 to 106 of the current row of MainTransaction2's
''' grid. Load copies those cells into the controls, and SaveAndClose writes them back. The days box
''' and DateTimePicker1 update each other, both measured from DateTimePicker2, which holds the main
''' date. Dragging MoveLbl moves the form.
''' </summary>
Public Class CustomDueDate

    ''' <summary>
    ''' Set while the mouse button is held on MoveLbl; mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner, so the form does not jump when dragging starts.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Example: cursor X 500 with Left 300 gives an offset of 200, so moving the cursor to 520
        ' puts Left at 320.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ReminderCustomDays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Any error, such as no current row, skips only the failing line silently. Setting these
        ' controls fires their change handlers, so DateTimePicker2 must hold the main date before
        ' the days box and date are recomputed.
        DateTimePicker2.Value = MainTransaction2.DatePicMain.Value
        DueTittleCmb.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value
        SrvReminderTxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value


        actiontxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value
        DateTimePicker1.Value = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value
        DateTimePicker2.Value = MainTransaction2.DatePicMain.Value

        ' Only the exact text "Enabled" ticks the box; any other value, including an empty cell,
        ' leaves it unticked.
        If actiontxt.Text = "Enabled" Then
            ReminderChk.Checked = True
        Else
            ReminderChk.Checked = False
        End If
L0:
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        If ReminderChk.Checked Then
            actiontxt.Text = "Enabled"
        Else
            actiontxt.Text = "Disabled"
        End If
        ' Unlike Load, there is no error guard here, so the grid must have a current row.
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = actiontxt.Text
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = SrvReminderTxt.Text
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = DateTimePicker1.Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = DueTittleCmb.Text

        Me.Close()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Counts day boundaries from the main date, so due 11 Mar against main 1 Mar gives "10",
        ' and an earlier due date gives a negative count. The TextChanged event this raises sets
        ' the picker to the same value, so the loop stops.
        SrvReminderTxt.Text = DateDiff(DateInterval.Day, DateTimePicker2.Value, DateTimePicker1.Value)
    End Sub

    Private Sub SrvReminderTxt_TextChanged(sender As Object, e As EventArgs) Handles SrvReminderTxt.TextChanged
        Dim xx As Integer
        ' Non-numeric text leaves the picker as it was.
        If Not IsNumeric(SrvReminderTxt.Text) Then Exit Sub
        Try
            ' Fractional text is rounded to a whole number. A value too large, or a date outside
            ' the picker's range, throws an exception that is caught, so the picker keeps its last
            ' value.
            xx = SrvReminderTxt.Text
            DateTimePicker1.Value = DateTimePicker2.Value.AddDays(xx)
        Catch ex As OverflowException
        Catch ex As ArgumentOutOfRangeException
        End Try
    End Sub
End Class
