Partial Public Class MenueFrm

    'The WIP button that only the 002 C# copy holds (MenueFrm.Designer.cs / MenueFrm.BillAdjustments.Designer.cs), ported to VB.
    Friend WithEvents WipBtn As System.Windows.Forms.Button

    Private Sub WipBtn_Click(sender As Object, e As EventArgs) Handles WipBtn.Click
        My.Forms.WIP_Dashboard.MdiParent = My.Forms.MdiMainFrm
        My.Forms.WIP_Dashboard.Show()
        Panel1.Visible = False
    End Sub
End Class
