''' <summary>
''' Lets the user pick an item-wise and a bill-wise profit report from two list boxes, then opens
''' the matching report form. Each list box copies its selection into a text box. Each open button
''' checks only that text box before showing its report. The window is dragged by its title label
''' through three shared fields: MouseDown records the cursor's offset from the window corner,
''' MouseMove repositions the window while the flag is set, and MouseUp clears the flag.
''' </summary>
Public Class SalesProfitReportSelector
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Storing the offset keeps the grab point fixed under the cursor; with the cursor at X 500
        ' and Left 300 this stores 200, so moving the cursor to 650 puts Left at 450.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TransactionReportSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MoveLbl.Text = "Sales Profit Analysis"

        ' Setting index 0 raises SelectedIndexChanged, which fills the text box, so the open
        ' buttons pass their empty check at once.
        ListBox1.SelectedIndex = 0
        ListBox2.SelectedIndex = 0
    End Sub

    Private Sub TransactionReportSelector_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape over the whole form each time the form becomes active.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If itemselecttxt.Text = "" Then
            MsgBox("Please select a report")
        Else
            ' A minimized report is maximized and its timer re-enabled rather than shown again;
            ' any other state calls Show.
            If ProfitItemWiseTransactionReport.WindowState = FormWindowState.Minimized Then
                ProfitItemWiseTransactionReport.WindowState = FormWindowState.Maximized
                ProfitItemWiseTransactionReport.Timer1.Enabled = True
            Else
                ProfitItemWiseTransactionReport.Show()
            End If
        End If
    End Sub
    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        If billwiseselectiontxt.Text = "" Then
            MsgBox("Please select a report")
        Else
            If ProfitBillWiseTransactionReport.WindowState = FormWindowState.Minimized Then
                ProfitBillWiseTransactionReport.WindowState = FormWindowState.Maximized
                ProfitBillWiseTransactionReport.Timer1.Enabled = True
            Else
                ProfitBillWiseTransactionReport.Show()
            End If
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        itemselecttxt.Text = ListBox1.Text
    End Sub
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        billwiseselectiontxt.Text = ListBox2.Text
    End Sub
End Class
