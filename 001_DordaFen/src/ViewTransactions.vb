''' <summary>
''' Lists rows of the TransactionsTBL table in a grid, lets the user drag the window by MoveLbl, and
''' opens the selected row in MainTransaction2. The rows come from a single timed load chosen by
''' MoveLbl's text and filtered by a project number and branch read from other open forms. After
''' that load, columns 13 and 14 are summed into TotalAmt and costTxt. Tool strip buttons reload the
''' grid by typed filters, and a save button writes edits back. Dragging needs MouseDown to record
''' the grip offset before MouseMove uses it.
''' </summary>
Public Class ViewTransactions

    ''' <summary>
    ''' True only between a MouseDown and MouseUp on MoveLbl, so MouseMove repositions the form only
    ''' during a press.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner at press time, which keeps the grabbed point
    ''' under the cursor while moving.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Example: cursor at screen X 300 with the form's Left at 250 gives mousex 50, so moving
        ' the cursor to 400 sets Left to 350.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub ViewTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub ViewTransactions_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches RectangleShape2 over the whole form on each activation, so it matches the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Try
            ' Validate commits the focused control's pending value and EndEdit pushes the current
            ' row into the dataset, so the last edited cell is included in UpdateAll.
            Me.Validate()
            Me.TransactionsTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub FillByMProjectRefToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMProjectRefToolStripButton.Click
        Try
            ' Loads TransactionsTBL with rows for the project reference typed into the tool strip
            ' box; any error is shown as a message rather than thrown.
            Me.TransactionsTBLTableAdapter.FillByMProjectRef(Me.DordaFenDBDataSet.TransactionsTBL, Me.MProjectRefToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Timer1 starts enabled at 500 ms and disables itself first, so this load runs once after
    ''' the form opens. A MoveLbl text other than the four below loads nothing, and the totals come
    ''' from whatever rows the grid already holds.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim calskncTot As String
        Timer1.Enabled = False
        If MoveLbl.Text = "Inventory" Then

            ' Takes the connection string from Form1's text at the moment of the tick, so the load
            ' uses whatever that field holds then.
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' "Inventory" maps to the voucher type "Job Card" and "Invoice" to "Sales", while
            ' "Purchase" and "Quotation" pass their own names.
            Me.TransactionsTBLTableAdapter.FillByMProjectRefMVoucherTypeMBranch(Me.DordaFenDBDataSet.TransactionsTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Job Card", MdiMainFrm.branchlbl.Text)
        End If
        If MoveLbl.Text = "Invoice" Then
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.FillByMProjectRefMVoucherTypeMBranch(Me.DordaFenDBDataSet.TransactionsTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Sales", MdiMainFrm.branchlbl.Text)
        End If

        If MoveLbl.Text = "Purchase" Then
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.FillByMProjectRefMVoucherTypeMBranch(Me.DordaFenDBDataSet.TransactionsTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Purchase", MdiMainFrm.branchlbl.Text)
        End If

        If MoveLbl.Text = "Quotation" Then
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.FillByMProjectRefMVoucherTypeMBranch(Me.DordaFenDBDataSet.TransactionsTBL, ProjectDashboard.ProjVcNoTextBox.Text, "Quotation", MdiMainFrm.branchlbl.Text)
        End If

        ' The running total is held as text and converted on each addition, so it sums the column
        ' 13 value of every grid row.
        calskncTot = 0
        For calskcnt As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            calskncTot += TransactionsTBLDataGridView.Rows(calskcnt).Cells(13).Value
        Next
        TotalAmt.Text = calskncTot

        calskncTot = 0
        For calskcnt As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            calskncTot += TransactionsTBLDataGridView.Rows(calskcnt).Cells(14).Value
        Next
        costTxt.Text = calskncTot


        ' Builds a composite format such as "{0:N2}" from MdiMainFrm's decimal-places text; for
        ' example 1234.5 becomes "1,234.50", and the Replace below strips the comma to give
        ' "1234.50".
        Dim stRte As String = ("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}")
        Dim strsr As String = ("{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}")

        TotalAmt.Text = String.Format(strsr, CDbl(TotalAmt.Text))
        TotalAmt.Text = TotalAmt.Text.Replace(",", String.Empty)

        costTxt.Text = String.Format(strsr, CDbl(costTxt.Text))
        costTxt.Text = costTxt.Text.Replace(",", String.Empty)

        Timer1.Enabled = False
    End Sub

    Private Sub FillByMProjectRefMVoucherTypeMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMProjectRefMVoucherTypeMBranchToolStripButton.Click
        Try
            ' Reloads the grid from the three tool strip filters: project reference, voucher type
            ' and branch.
            Me.TransactionsTBLTableAdapter.FillByMProjectRefMVoucherTypeMBranch(Me.DordaFenDBDataSet.TransactionsTBL, Me.MProjectRefToolStripTextBox1.Text, Me.MVoucherTypeToolStripTextBox.Text, Me.MBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles TransactionsTBLDataGridView.DoubleClick
        ' A double-click with no current row opens nothing.
        If TransactionsTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        MainTransaction2.MdiParent = MdiMainFrm
        ' Sizes MainTransaction2 as an MDI child 75 pixels narrower and 125 pixels shorter than
        ' the main frame.
        MainTransaction2.Width = MdiMainFrm.Width - 75
        MainTransaction2.Height = MdiMainFrm.Height - 125
        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
        MainTransaction2.Show()

        ' Runs after Show, copying column 1 into TittleHead and column 3 into TempVcno of the
        ' opened form.
        MainTransaction2.TittleHead.Text = TransactionsTBLDataGridView.CurrentRow.Cells(1).Value
        MainTransaction2.TempVcno.Text = Me.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value

    End Sub
End Class
