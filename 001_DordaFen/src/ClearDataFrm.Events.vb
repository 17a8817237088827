Partial Class ClearDataFrm

    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        Validate()
        BatchHeadBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    ' Clear Transactions stays disabled until the default admin password is typed beside its
    ' caption, as PriceUpdaterFrm unlocks its update buttons.
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text = "admin" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ' Empties the transaction tables of the form's adapters; masters (ledgers, items, parties) stay.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using con As New System.Data.SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Using cmd As New System.Data.SqlClient.SqlCommand("DELETE FROM TransactionsTBL; DELETE FROM TransactionSingleTBL; DELETE FROM LedgerMainTBL; DELETE FROM LedgerVoucherTBL; DELETE FROM BVSettle; DELETE FROM BatchHead", con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        TextBox2.Text = ""
        MsgBox("Transactions Cleared")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
