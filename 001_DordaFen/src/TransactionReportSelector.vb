''' <summary>
''' Lets the user pick an item-wise or bill-wise transaction report from two list boxes and open the
''' matching report form. Each list box copies its selection into a text box, and each button checks
''' that text box before showing either a prompt on MsgForm or the report. Dragging MoveLbl moves
''' the window using the shared drag flag and cursor offsets.
''' </summary>
Public Class TransactionReportSelector
    ''' <summary>
    ''' True only between MouseDown and MouseUp on MoveLbl, so MouseMove ignores the cursor
    ''' otherwise.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left edge, kept fixed during a drag: Left 100 and cursor X 130
    ''' give 30, so cursor X 250 later puts Left at 220.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True

        'sets the variables for clicks
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TransactionReportSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MoveLbl.Text = Label1.Text + " Report"
        ' Setting index 0 raises SelectedIndexChanged, filling the text boxes so a report is
        ' preselected; each list needs at least one item or this throws.
        ListBox1.SelectedIndex = 0
        ListBox2.SelectedIndex = 0
    End Sub

    Private Sub TransactionReportSelector_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resized on every activation so the shape always covers the whole form.
        With RectangleShape2
            .Width = Width
            .Height = Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If itemselecttxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a report"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' A minimized report is restored maximized and its Timer1 enabled instead of being
            ' shown again.
            If ItemWiseTransactionReport.WindowState = FormWindowState.Minimized Then
                ItemWiseTransactionReport.WindowState = FormWindowState.Maximized
                ItemWiseTransactionReport.Timer1.Enabled = True
            Else
                ItemWiseTransactionReport.Show()
                ItemWiseTransactionReport.TopMost = True
            End If
        End If
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        If billwiseselectiontxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a report"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            If BillWiseTransactionReport.WindowState = FormWindowState.Minimized Then
                BillWiseTransactionReport.WindowState = FormWindowState.Maximized
                BillWiseTransactionReport.Timer1.Enabled = True
            Else
                BillWiseTransactionReport.Show()
                BillWiseTransactionReport.TopMost = True
            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' ListBox.Text gives the selected item's text.
        itemselecttxt.Text = ListBox1.Text
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        billwiseselectiontxt.Text = ListBox2.Text
    End Sub
End Class
