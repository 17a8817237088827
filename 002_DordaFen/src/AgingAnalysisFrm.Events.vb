' Closes this form when the CloseBtn button is clicked.
Namespace Global.DordaFen
    Partial Class AgingAnalysisFrm

        Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
            Close()
        End Sub

    End Class
End Namespace
