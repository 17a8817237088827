' Searches voucher transactions by one of several reference fields and passes the chosen voucher
' number back to MainTransaction2. Each CusRefSearchBTN handler points the shared table adapter at
' the connection string in Form1.DTConText, then fills DordaFenDBDataSet.TransactionSingleTBL. The
' fill is filtered by the main form's branch label, MainTransaction2's title text and the
' handler's own search box. The handler then leaves only one reference column visible among grid
' columns 4 to 13. The tool strip handlers run the same fill queries with all three filters taken
' from tool strip boxes, and OpenBtn copies the selected row's voucher number into
' MainTransaction2 and asks it to load.
Partial Public Class SearchVoucherFrm
    Inherits System.Windows.Forms.Form

    Private Sub CusRefSearchBTN6_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN6.Click
        ' The connection string is reset on every search, so a change to Form1.DTConText takes
        ' effect on the next click. The tool strip searches never set it and use whatever string
        ' the adapter's connection last held.
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads rows matching branch, title head and the sixth reference text. There is no Try
        ' here, so a failing query or a bad connection string raises out of the handler instead of
        ' showing a message.
        Me.TransactionSingleTBLTableAdapter.FillByMSRef6(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, Me.CusRefSearchTxt6.Text)
        ' Columns 4 to 13 are switched as one block: button n hides all ten and shows column n +
        ' 3, so button 6 leaves column 9 visible. Columns 0 to 3 are never touched and keep their
        ' current visibility.
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        ' Of the block, only column 9 is shown, the one paired with FillByMSRef6.
        TransactionSingleTBLDataGridView.Columns(9).Visible = True
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    Private Sub CusRefSearchBTN7_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN7.Click
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Same flow as the sixth search, but the query is FillByMSRef7 and the text comes from the
        ' seventh search box. Exceptions still propagate.
        Me.TransactionSingleTBLTableAdapter.FillByMSRef7(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, Me.CusRefSearchTxt7.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        ' Button 7 maps to column 10 (7 + 3).
        TransactionSingleTBLDataGridView.Columns(10).Visible = True
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    Private Sub CusRefSearchBTN8_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN8.Click
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Filters on the eighth reference box, with the branch and title head taken from the other
        ' forms as before.
        Me.TransactionSingleTBLTableAdapter.FillByMSRef8(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, Me.CusRefSearchTxt8.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        ' Button 8 maps to column 11.
        TransactionSingleTBLDataGridView.Columns(11).Visible = True
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    Private Sub CusRefSearchBTN9_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN9.Click
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Filters on the ninth reference box through FillByMSRef9.
        Me.TransactionSingleTBLTableAdapter.FillByMSRef9(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, Me.CusRefSearchTxt9.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        ' Button 9 maps to column 12.
        TransactionSingleTBLDataGridView.Columns(12).Visible = True
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    Private Sub CusRefSearchBTN10_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN10.Click
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Filters on the tenth reference box through FillByMSRef10.
        Me.TransactionSingleTBLTableAdapter.FillByMSRef10(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, Me.CusRefSearchTxt10.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        ' Button 10 shows the last column of the block, 13. A grid with fewer than 14 columns
        ' would make these indexers throw.
        TransactionSingleTBLDataGridView.Columns(13).Visible = True
    End Sub

    Private Sub FillByMSRef2ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef2ToolStripButton.Click
        Try
            ' In this tool strip variant, branch and voucher name come from the strip's own boxes
            ' rather than from MdiMainFrm and MainTransaction2. Their suffix is one above the
            ' reference number, so reference 2 uses box 3. Column visibility is left as the last
            ' CusRefSearchBTN click set it.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef2(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox3.Text, Me.MSVoucherNameToolStripTextBox3.Text, Me.MSRef2ToolStripTextBox.Text)
        Catch ex As System.Exception
            ' Any failure from the query is shown as its message text and then swallowed, so the
            ' form stays open.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef3ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef3ToolStripButton.Click
        Try
            ' Reference 3 pairs with box suffix 4.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef3(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox4.Text, Me.MSVoucherNameToolStripTextBox4.Text, Me.MSRef3ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef4ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef4ToolStripButton.Click
        Try
            ' Reference 4 pairs with box suffix 5.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef4(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox5.Text, Me.MSVoucherNameToolStripTextBox5.Text, Me.MSRef4ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef5ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef5ToolStripButton.Click
        Try
            ' Reference 5 pairs with box suffix 6.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef5(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox6.Text, Me.MSVoucherNameToolStripTextBox6.Text, Me.MSRef5ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef6ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef6ToolStripButton.Click
        Try
            ' Reference 6 pairs with box suffix 7. This is the same query as CusRefSearchBTN6, but
            ' the filter values come from the strip boxes.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef6(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox7.Text, Me.MSVoucherNameToolStripTextBox7.Text, Me.MSRef6ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef7ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef7ToolStripButton.Click
        Try
            ' Reference 7 pairs with box suffix 8.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef7(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox8.Text, Me.MSVoucherNameToolStripTextBox8.Text, Me.MSRef7ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef8ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef8ToolStripButton.Click
        Try
            ' Reference 8 pairs with box suffix 9.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef8(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox9.Text, Me.MSVoucherNameToolStripTextBox9.Text, Me.MSRef8ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef9ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef9ToolStripButton.Click
        Try
            ' Reference 9 pairs with box suffix 10.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef9(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox10.Text, Me.MSVoucherNameToolStripTextBox10.Text, Me.MSRef9ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSRef10ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef10ToolStripButton.Click
        Try
            ' Reference 10 pairs with box suffix 11, the highest suffix used.
            Me.TransactionSingleTBLTableAdapter.FillByMSRef10(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSBranchToolStripTextBox11.Text, Me.MSVoucherNameToolStripTextBox11.Text, Me.MSRef10ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SearchVoucherFrm_Activated(sender As Object, e As EventArgs)
        ' Stretches RectangleShape2 from the form's top-left corner to the form's outer width and
        ' height.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closes the form without touching MainTransaction2, unlike OpenBtn.
        Me.Close()
    End Sub

    Private Sub OpenBtn_Click(sender As Object, e As EventArgs) Handles OpenBtn.Click
        ' Cell 1 of the selected row is copied as the voucher number. A row must be selected: with
        ' an empty result CurrentRow is Nothing and the handler does nothing.
        If TransactionSingleTBLDataGridView.CurrentRow Is Nothing Then Return
        ' Cell 1 is read by position, so reordering grid columns changes which value becomes the
        ' voucher number.
        MainTransaction2.VcNoTxt.Text = CStr(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value)
        Me.Close()
        ' LoadClick runs only after VcNoTxt holds the selected number, so it sees that value. The
        ' search form has already been closed by this point.
        MainTransaction2.LoadClick()
    End Sub

End Class
