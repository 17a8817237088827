' Lets one device claim a database update through the shared DBverTBL row. Timer2 re-reads the
' row's UpdatingNumber on each tick. On the fifth tick it goes ahead only if that number still
' matches the one seen at load, and otherwise the program exits. UpdatingNumVal writes Label1's
' number back to that row.
Imports System.Data.SqlClient
Partial Public Class UpdateDB
    Inherits System.Windows.Forms.Form

    Private Function UpdatingNumVal() As String
        ' The connection string comes from Form1's text box. Any failure is rethrown to the caller
        ' after Finally closes the connection.
        Try
            upcon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            upcon.Open()
            upcmd.Connection = upcon
            upcmd.CommandText = "UPDATE DBverTBL SET UpdatingNumber = @UpdatingNumber"
            ' Clearing first lets the shared command be reused without adding a second
            ' @UpdatingNumber.
            upcmd.Parameters.Clear()
            upcmd.Parameters.AddWithValue("@UpdatingNumber", Label1.Text)
            upcmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw
        Finally
            upcon.Close()
        End Try
    End Function
    Private Sub adminPass_TextChanged(sender As Object, e As EventArgs) Handles adminPass.TextChanged
        ' The update from a chosen step unlocks with the password of an Admin account.
        If PriceUpdaterFrm.IsAdminPassword(adminPass.Text) Then
            LinkLabel1.Enabled = True
            CheckBox2.Enabled = True
        End If
    End Sub
    Private Sub UpdateDB_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Zero in Label1 means no update was claimed, so End stops the program at once; otherwise
        ' the modal DontClose dialog opens.
        If Val(Label1.Text) = 0 Then
            End
        Else
            DontClose.ShowDialog()
        End If
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Me.DBverTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.DBverTBLTableAdapter.Fill(Me.DordaFenDBDataSet.DBverTBL)
        UpdatingTimeNumberTXT.Text = UpdatingNumberTextBox.Text
        ' The counter lives in label text, and the comparisons with 5 below depend on Visual
        ' Basic's implicit string-to-number conversion.
        countlbl.Text = Val(countlbl.Text) + 1
        If countlbl.Text = 5 And LoadingTimeNumberTXT.Text = UpdatingTimeNumberTXT.Text Then
            startingpnl.Visible = False
            Timer2.Enabled = False
            DBUpdStatusTextBox.Text = "Started"
            Me.Validate()
            Me.DBverTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' A loading number of 1250 stores 1240 here.
            Label1.Text = Val(LoadingTimeNumberTXT.Text) - 10
            Button1.Enabled = False
            CheckBox1.Enabled = False
            LinkLabel1.Enabled = False
            Timer1.Enabled = True
            Panel1.Visible = False
        End If
        If countlbl.Text = 5 And LoadingTimeNumberTXT.Text <> UpdatingTimeNumberTXT.Text Then
            MsgBox("Database updation processing on another device, Please Re-Open after 10 minute")
            End
        End If
    End Sub
End Class
