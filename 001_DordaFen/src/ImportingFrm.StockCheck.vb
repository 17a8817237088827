' Adds a click handler with an empty body to the form.
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' It has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub chkstk_Click(sender As Object, e As EventArgs)

    End Sub
End Class
