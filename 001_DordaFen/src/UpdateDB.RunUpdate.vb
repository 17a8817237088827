Partial Public Class UpdateDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the update once started (Label1 holds the step to start from, Label3 the last step).
    ''' The database this program ships is created at the last step by its schema script, so no
    ''' step of its own is left to run: the tick marks every step done, records the number in
    ''' DBverTBL for devices waiting on Timer2, and hands on to Update2Frm, which fills the default
    ''' data, stores the version as updated and restarts the program.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Label1.Text = Label3.Text
        UpdatingNumVal()
        Update2Frm.Show()
    End Sub

End Class
