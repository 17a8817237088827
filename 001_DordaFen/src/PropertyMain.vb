''' <summary>
''' Form whose buttons either close it or open NewProperty as a child window inside MdiMainFrm.
''' </summary>
Public Class PropertyMain
    Private Sub close2_Click(sender As Object, e As EventArgs) Handles close2.Click
        Me.Close()
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        ' Setting MdiParent before Show makes NewProperty open inside MdiMainFrm's client area.
        NewProperty.MdiParent = MdiMainFrm
        NewProperty.Show()
    End Sub

End Class
