Partial Class ApplicationSettingsFrm

    'The FTP settings button that only the 002 C# copy holds (ApplicationSettingsFrm.Handlers.cs / .Designer.cs), ported to VB.
    Friend WithEvents FTP_Btn As System.Windows.Forms.Button

    Private Sub FTP_Btn_Click(sender As Object, e As EventArgs) Handles FTP_Btn.Click
        FtpConnectFrm.MdiParent = MdiMainFrm
        FtpConnectFrm.Show()
    End Sub
End Class
