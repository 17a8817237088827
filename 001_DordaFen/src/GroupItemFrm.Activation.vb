' Whenever the form is activated, RectangleShape2 is resized and moved so it covers the whole form
' from its top-left corner.
Imports System.Data.SqlClient

Partial Public Class GroupItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub GroupItemFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

End Class
