
' The administrator's message (AdminMsgFrm, shown by Login02 and MainTransaction2) counts the
' seconds and closes itself when it reaches WaitSec.
Public Class AdminMessageTests

    <Fact>
    Public Sub MessageClosesAfterItsWaitSeconds()
        Dim frm As New AdminMsgFrm()
        frm.msglbl.Text = "Payment due"
        frm.WaitSec.Text = "2"
        frm.Show()
        Assert.Equal("Please Wait 2 Seconds", frm.notelbl.Text)
        Dim started = DateTime.Now
        While Not frm.IsDisposed AndAlso (DateTime.Now - started).TotalSeconds < 30
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(frm.IsDisposed)
        Assert.True((DateTime.Now - started).TotalSeconds >= 1.5)
    End Sub

End Class
