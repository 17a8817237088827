Namespace Global.DordaFen
Partial Public Class E_Invoice_SetupFrm

    ''' <summary>
    ''' Connects the compliance certificate NBR issued for this device's CSR, so simplified invoices
    ''' can be signed. The store checks the certificate against the CSR, key and VAT number before
    ''' saving it with the device's protected credentials. No NBR request is sent.
    ''' </summary>
    Private Async Sub ConnectSigningButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ConnectSigningButton.Click
        If busy OrElse deviceSession Is Nothing OrElse store Is Nothing Then Return
        Using dialog As New OpenFileDialog() With {
            .Filter = "Certificate (*.cer;*.crt;*.pem)|*.cer;*.crt;*.pem|All files (*.*)|*.*",
            .Title = "Select the compliance certificate NBR issued for this device"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            SetBusy(True)
            Try
                Dim certificate As Byte() = IO.File.ReadAllBytes(dialog.FileName)
                Dim session As NbrOnboardingSession = deviceSession
                Await Task.Run(Sub() store.ConnectComplianceCertificate(session, certificate))
                StatusLabel.Text = "Compliance certificate connected for simplified invoice signing. No NBR request was sent."
            Catch ex As Exception
                ShowFailure(ex)
            Finally
                SetBusy(False)
            End Try
        End Using
    End Sub

End Class
End Namespace
