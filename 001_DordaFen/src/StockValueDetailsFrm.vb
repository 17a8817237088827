''' <summary>
''' Lists the vouchers behind one total of StockValueFrm. The caller shows the form, then puts the
''' voucher kind into TextBox1 (e.g. "Purchase", "Stock Transfer IN"), the heading into TittleHead
''' and the period into the two pickers; the list follows each of those values. Each row is one
''' voucher of the current branch with its cost value, summed as StockValueFrm sums it.
''' </summary>
Public Class StockValueDetailsFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub TittleHead_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub TittleHead_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub TittleHead_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ShowBtn_Click(sender As Object, e As EventArgs) Handles ShowBtn.Click, TextBox1.TextChanged, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        If TextBox1.Text = "" Then Exit Sub

        ' The same conditions as the matching total on StockValueFrm.
        Dim Condition As String
        Select Case TextBox1.Text
            Case "Stock Transfer IN"
                Condition = "MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer'"
            Case "Stock Transfer OUT"
                Condition = "MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer'"
            Case "Sales", "Receipt Note", "Job Card", "Delivery Note"
                Condition = "MBranch = @Branch and MVoucherType = @VoucherType and MProcessStatus = 'Non Imported'"
            Case Else
                Condition = "MBranch = @Branch and MVoucherType = @VoucherType"
        End Select

        Dim Details As New DataTable
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "SELECT MVoucherName AS [Voucher], MInvNo AS [No], MDate AS [Date], MParty AS [Party], SUM(MTotalCost) AS [Cost Value] FROM TransactionsTBL WHERE " & Condition & " and MDate between @FromDate And @ToDate GROUP BY MVoucherName, MInvNo, MDate, MParty ORDER BY MDate, MInvNo"
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@VoucherType", TextBox1.Text)
            cmd.Parameters.Add("@FromDate", SqlDbType.Date).Value = DateTimePicker1.Value.Date
            cmd.Parameters.Add("@ToDate", SqlDbType.Date).Value = DateTimePicker2.Value.Date
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Details)
        End Using
        DataGridView1.DataSource = Details
        TotalLbl.Text = Val(Details.Compute("SUM([Cost Value])", "").ToString)
    End Sub
End Class
