' Paints the form and every TabControl1 page with the color named in BackColorCmb.
Namespace Global.DordaFen
Partial Public Class NewBranch
    Inherits System.Windows.Forms.Form

#Region "Branch Background Color"
    Private Sub ApplyBranchBackgroundColor()
        Dim fillColor As Color = Color.FromName(BackColorCmb.Text)
        ' Unrecognised names and Transparent give alpha zero, so colors stay unchanged.
        If fillColor.A = 0 Then Return

        Me.BackColor = fillColor

        For Each page As TabPage In TabControl1.TabPages
            ' Otherwise visual styles would override BackColor.
            page.UseVisualStyleBackColor = False
            page.BackColor = fillColor
        Next

        TabControl1.Invalidate()
    End Sub
#End Region

End Class
End Namespace
