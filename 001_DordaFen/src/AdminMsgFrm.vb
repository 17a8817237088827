''' <summary>
''' Counts Timer1 ticks in runseclbl, starting from the 0 set on load, and closes the form once that
''' count matches WaitSec's text, while BlinkMsgTimer switches msglbl between red and black.
''' </summary>
Public Class AdminMsgFrm

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        runseclbl.Text = Val(runseclbl.Text) + 1

        ' The check compares text, so a WaitSec of "5" closes the form on the fifth tick.
        If runseclbl.Text = WaitSec.Text Then
            Me.Close()
        End If
    End Sub

    Private Sub AdminMsgFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        runseclbl.Text = "0"
        notelbl.Text = "Please Wait " & WaitSec.Text & " Seconds"

    End Sub

    Private Sub BlinkMsgTimer_Tick(sender As Object, e As EventArgs) Handles BlinkMsgTimer.Tick
        If msglbl.ForeColor = Color.Red Then
            msglbl.ForeColor = Color.Black
        Else
            msglbl.ForeColor = Color.Red
        End If


    End Sub
End Class
