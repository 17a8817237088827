''' <summary>
''' Shows a payment follow-up dialog filled from the main form's currently selected payment row and
''' its status label. The status text picks which note column appears and the accent colour, and
''' decides whether closing only dismisses the dialog or ends the whole application. The main form's
''' grid must have a current row when this dialog loads.
''' </summary>
Public Class PaymentFillowupFrm

    Private Sub PaymentFillowupFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PayMessageLBL.Text = MdiMainFrm.PayMessageLBL.Text
        PaymentTittleLBL.Text = MdiMainFrm.PaymentFileTBLDataGridView.CurrentRow.Cells(1).Value
        PendingAmtLBL.Text = MdiMainFrm.PaymentFileTBLDataGridView.CurrentRow.Cells(10).Value


        If PayMessageLBL.Text = "Notification" Then
            NoteLBL.Text = MdiMainFrm.PaymentFileTBLDataGridView.CurrentRow.Cells(3).Value
            Panel1.BackColor = Color.Orange
            CloseBtn.BackColor = Color.Orange
            RectangleShape2.BorderColor = Color.Orange
        End If

        If PayMessageLBL.Text = "Warning" Then
            NoteLBL.Text = MdiMainFrm.PaymentFileTBLDataGridView.CurrentRow.Cells(5).Value
            Panel1.BackColor = Color.Pink
            CloseBtn.BackColor = Color.Pink
            RectangleShape2.BorderColor = Color.Pink
        End If

        If PayMessageLBL.Text = "Block" Then
            NoteLBL.Text = MdiMainFrm.PaymentFileTBLDataGridView.CurrentRow.Cells(7).Value
            Panel1.BackColor = Color.Red
            CloseBtn.BackColor = Color.Red
            RectangleShape2.BorderColor = Color.Red
        End If
        ' The main form's decimal-places text becomes the format spec; with "N2", a pending value
        ' of 1234.5 becomes "1,234.50".
        Dim AmntDispFormat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        PendingAmtLBL.Text = String.Format(AmntDispFormat, CDbl(PendingAmtLBL.Text))
        ' Group separators are stripped after formatting, so "1,234.50" is shown as "1234.50".
        PendingAmtLBL.Text = PendingAmtLBL.Text.Replace(",", String.Empty)

    End Sub

    Private Sub RectangleShape2_Click(sender As Object, e As EventArgs) Handles RectangleShape2.Click

    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        ' Notification and Warning only close this dialog, while Block ends the application, so a
        ' blocked payment stops all further use.
        If PayMessageLBL.Text = "Notification" Then
            Me.Close()
        ElseIf PayMessageLBL.Text = "Warning" Then
            Me.Close()
        ElseIf PayMessageLBL.Text = "Block" Then
            End
        End If
    End Sub
End Class
