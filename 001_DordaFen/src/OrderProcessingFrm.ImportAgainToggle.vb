' Shows the import-again button only while CheckBox1 is ticked, and hides it whenever the tick is
' cleared.
Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ImportAgainBtn.Visible = True
        Else
            ImportAgainBtn.Visible = False
        End If
    End Sub
End Class
