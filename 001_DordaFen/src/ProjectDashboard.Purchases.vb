' Opens the purchase entry and purchase listing forms as MDI children of MdiMainFrm. Entry is
' refused until a project voucher number is present, while viewing has no such check.
Imports System.Data.SqlClient
Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    Private Sub addpurchasebtn_Click(sender As Object, e As EventArgs) Handles addpurchasebtn.Click
        If ProjVcNoTextBox.Text = "" Then
            MsgBox("Please Select A Project")
        Else
            MainTransaction2.MdiParent = MdiMainFrm
            ' Makes the child 75 pixels narrower and 125 shorter than the main frame, then centers
            ' it. The heading is set after Show.
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase"

        End If
    End Sub

    Private Sub viewpurchasebtn_Click(sender As Object, e As EventArgs) Handles viewpurchasebtn.Click

        ViewTransactions.MdiParent = MdiMainFrm
        ViewTransactions.MoveLbl.Text = "Purchase"
        ViewTransactions.Show()

    End Sub

End Class
