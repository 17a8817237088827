''' <summary>
''' Brings every batch's cost rates in BatchHead up to date from the transactions: BatchCost,
''' BatchLastCost and BatchLandingCost take the net cost (or the cost rate, where the line holds
''' no net cost, as the voucher screen saves its lines), last cost and landing cost of the
''' batch's latest incoming line (the voucher types that post cost rates: Purchase, Receipt
''' Note, Opening Stock, Production), as saving such a voucher does. Batches with no such line
''' keep their rates.
''' </summary>
Public Class BatchCostUpdater

    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        Dim Batches As New DataTable
        Dim Updated As Integer = 0
        UpdateBtn.Enabled = False
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim da As New SqlClient.SqlDataAdapter("SELECT BatchID, BatchCode, BatchItemCode FROM BatchHead", con)
            da.Fill(Batches)
            con.Open()
            ProgressBar1.Maximum = Math.Max(Batches.Rows.Count, 1)
            ProgressBar1.Value = 0
            For Each b As DataRow In Batches.Rows
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = "SELECT TOP 1 ISNULL(MNetCosting, MCostRate) AS Cost, MLastCost, MlandingCost FROM TransactionsTBL WHERE MBatchCode = @Batch AND MItemCode = @Item AND MQty > 0 AND MVoucherType IN ('Purchase', 'Receipt Note', 'Opening Stock', 'Production') AND ISNULL(MNetCosting, MCostRate) IS NOT NULL ORDER BY MDate DESC, MID DESC"
                cmd.Parameters.Add("@Batch", SqlDbType.VarChar).Value = b("BatchCode")
                cmd.Parameters.Add("@Item", SqlDbType.VarChar).Value = b("BatchItemCode")
                Dim Costs As New DataTable
                Dim cda As New SqlClient.SqlDataAdapter(cmd)
                cda.Fill(Costs)
                If Costs.Rows.Count > 0 Then
                    cmd = con.CreateCommand
                    cmd.CommandText = "UPDATE BatchHead SET BatchCost = @Cost, BatchLastCost = ISNULL(@LastCost, BatchLastCost), BatchLandingCost = ISNULL(@LandingCost, BatchLandingCost) WHERE BatchID = @ID"
                    cmd.Parameters.Add("@Cost", SqlDbType.Money).Value = Costs.Rows(0)("Cost")
                    cmd.Parameters.Add("@LastCost", SqlDbType.Money).Value = Costs.Rows(0)("MLastCost")
                    cmd.Parameters.Add("@LandingCost", SqlDbType.Money).Value = Costs.Rows(0)("MlandingCost")
                    cmd.Parameters.Add("@ID", SqlDbType.Int).Value = b("BatchID")
                    Updated += cmd.ExecuteNonQuery()
                End If
                ProgressBar1.Value += 1
                StatusLbl.Text = ProgressBar1.Value & " / " & Batches.Rows.Count
                Application.DoEvents()
            Next
        End Using
        UpdateBtn.Enabled = True
        StatusLbl.Text = Updated & " of " & Batches.Rows.Count & " batches updated."
        MsgBox("Batch rates updated.")
    End Sub
End Class
