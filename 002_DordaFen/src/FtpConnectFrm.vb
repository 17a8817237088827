' Loads FTP_Tbl into DordaFenDBDataSet using the connection string in Form1's DTConText box, and
' saves edits made through the bound controls. The Save button also refills MdiMainFrm's FTP_Tbl
' with that string, then closes the form.
Namespace Global.DordaFen
Public Class FtpConnectFrm

    Private Sub FTP_TblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles FTP_TblBindingNavigatorSaveItem.Click
        ' Validate then EndEdit commit the control or row being edited, so UpdateAll sees it.
        Me.Validate()
        Me.FTP_TblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FtpConnectFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before Fill so the rows come from the database named in DTConText rather than the
        ' adapter's default.
        Me.FTP_TblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.FTP_TblTableAdapter.Fill(Me.DordaFenDBDataSet.FTP_Tbl)

    End Sub

    Private Sub Save_Btn_Click(sender As Object, e As EventArgs) Handles Save_Btn.Click
        Me.Validate()
        Me.FTP_TblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' MdiMainFrm fills its own DordaFenDBDataSet, so it is refilled to show what was just
        ' saved.
        MdiMainFrm.FTP_TblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MdiMainFrm.FTP_TblTableAdapter.Fill(MdiMainFrm.DordaFenDBDataSet.FTP_Tbl)

        Me.Close()
    End Sub
End Class
End Namespace
