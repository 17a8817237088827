''' <summary>
''' Edits a batch chosen on BatchList, which fills the fields and keeps the current code in
''' oldbatch. The batch row and the transaction lines that carry the batch take the new code,
''' dates and prices; CheckBox1 off stores no dates.
''' </summary>
Public Class EditBatch2

    ''' <summary>
    ''' Saves an edited batch in two steps on one SQL connection. The new code is first checked for
    ''' edge spaces, emptiness and a clash with another BatchHead row. Then BatchHead and
    ''' TransactionsTBL are updated, both matched on the old code, so the lines follow a renamed
    ''' batch. BatchList's batch grid is refilled afterward when it is open. Dragging MoveLbl moves
    ''' the window.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The pickers are only hidden, not reset, so their earlier dates come back when the box is
        ' ticked again.
        ProductPicker.Visible = CheckBox1.Checked
        ExpiryDatePick.Visible = CheckBox1.Checked
    End Sub

    Private Sub BatchTxt_TextChanged(sender As Object, e As EventArgs) Handles BatchTxt.TextChanged
        ' Setting Text here raises this handler again, and the second pass finds nothing to
        ' remove, so it stops.
        BatchTxt.Text = System.Text.RegularExpressions.Regex.Replace(BatchTxt.Text, "[""'!%*`]", "")
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' Leading or trailing spaces are refused rather than trimmed: " B1" differs from its
        ' trimmed "B1", so it stops here, and text of only spaces never reaches the empty check.
        If BatchTxt.Text <> BatchTxt.Text.Trim Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        If BatchTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "Select BatchCode FROM BatchHead WHERE BatchCode = @BatchCode"
            cmd.Parameters.AddWithValue("@BatchCode", BatchTxt.Text)
            ' An unchanged code would find its own row, so a match counts as a clash only when the
            ' code differs from oldbatch.
            If BatchTxt.Text <> oldbatch.Text And cmd.ExecuteScalar() IsNot Nothing Then
                MsgForm.MsgLabel.Text = "This batch already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            End If

            ' CObj gives both If branches the type Object so DBNull can be returned, and .Date
            ' keeps only the day.
            Dim PackingDate As Object = If(CheckBox1.Checked, CObj(ProductPicker.Value.Date), DBNull.Value)
            Dim ExpiryDate As Object = If(CheckBox1.Checked, CObj(ExpiryDatePick.Value.Date), DBNull.Value)

            cmd = con.CreateCommand
            cmd.CommandText = "Update BatchHead SET BatchCode = @NewBatch, BatchPackingDate = @PackingDate, BatchExpiry = @Expiry, BatchCost = @Cost, BatchRetail = @Retail, BatchWholsale = @Wholesale, BatchMRP = @MRP, BatchSection = @Section where BatchCode = @OldBatch"
            cmd.Parameters.Add("@NewBatch", SqlDbType.VarChar).Value = BatchTxt.Text
            cmd.Parameters.Add("@PackingDate", SqlDbType.Date).Value = PackingDate
            cmd.Parameters.Add("@Expiry", SqlDbType.Date).Value = ExpiryDate
            ' Val reads the leading number, so "12.5x" saves 12.5 and a blank box saves 0.
            cmd.Parameters.Add("@Cost", SqlDbType.Money).Value = Val(BatchCost.Text)
            cmd.Parameters.Add("@Retail", SqlDbType.Money).Value = Val(BatchRetail.Text)
            cmd.Parameters.Add("@Wholesale", SqlDbType.Money).Value = Val(BatchWholesale.Text)
            cmd.Parameters.Add("@MRP", SqlDbType.Money).Value = Val(BatchMRP.Text)
            cmd.Parameters.Add("@Section", SqlDbType.VarChar).Value = SectionTxt.Text
            cmd.Parameters.Add("@OldBatch", SqlDbType.VarChar).Value = oldbatch.Text
            cmd.ExecuteNonQuery()

            ' The lines get the same dates as the batch row, passed here as DateTime values at
            ' midnight.
            cmd = con.CreateCommand
            cmd.CommandText = "Update TransactionsTBL SET MBatchCode = @NewBatch, MBatchPackingDt = @PackingDate, MBatchExpiry = @Expiry where MBatchCode = @OldBatch"
            cmd.Parameters.Add("@NewBatch", SqlDbType.VarChar).Value = BatchTxt.Text
            cmd.Parameters.Add("@PackingDate", SqlDbType.DateTime).Value = PackingDate
            cmd.Parameters.Add("@Expiry", SqlDbType.DateTime).Value = ExpiryDate
            cmd.Parameters.Add("@OldBatch", SqlDbType.VarChar).Value = oldbatch.Text
            cmd.ExecuteNonQuery()
        End Using

        If BatchList.Visible = True AndAlso BatchList.ItemHeadTblDataGridView.CurrentRow IsNot Nothing Then
            ' The adapter is pointed at the current connection string before the refill, which
            ' loads batches for the item code in column 1 of the selected item row.
            BatchList.BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            BatchList.BatchHeadTableAdapter.FillByBatchItemCode(BatchList.DordaFenDBDataSet.BatchHead, BatchList.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
        End If
        MsgForm.MsgLabel.Text = "Updated"
        MsgForm.Show()
        MsgForm.TopMost = True
        Me.Close()
    End Sub
End Class
