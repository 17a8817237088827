' Builds a day book for a date range: the search button loads transaction and ledger-voucher rows
' from the database into the dataset, then copies the bound grids into SummaryGrid and totals
' amounts per voucher type into VoucherSummaryGrid. Before the load and search fills, the
' adapter's connection string is set from the DTConText text box on Form1, so that box must
' already hold a usable connection string. Branch choice follows the main MDI form: when its
' branch label is disabled, the branch combo and the all-branches check box are locked. The
' tool-strip buttons run single queries straight from their text boxes and show any exception
' message.
Namespace Global.DordaFen
Public Class DayBookFrm

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits and EndEdit pushes the current row into the
        ' dataset; only then can UpdateAll write it, so this order must be kept.
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub DayBookFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, or the adapter queries whatever
        ' connection it was configured with.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        If MdiMainFrm.branchlbl.Enabled = True Then
            Me.BranchCombo.Enabled = True
            Me.AllCheck.Enabled = True
        Else
            Me.BranchCombo.Enabled = False
            Me.AllCheck.Enabled = False
        End If
    End Sub

    Private Sub FillByMSBranchDaterangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSBranchDaterangeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSBranchDaterange(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox.Text, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim sd As String
        ' sd and ed hold the picker values converted to text and are passed unchanged as the range
        ' bounds to both adapters.
        sd = StartDate.Value
        Dim ed As String
        ed = EndDate.Value
        ' Checked means all branches; otherwise BranchCombo's text filters both tables. Both
        ' tables use the same range so the summary combines matching periods.
        If AllCheck.Checked Then
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, sd, ed)
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerVoucherTBLTableAdapter.FillByPostingDateRange(Me.DordaFenDBDataSet.LedgerVoucherTBL, sd, ed)
        Else
            Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionSingleTBLTableAdapter.FillByMSBranchDaterange(Me.DordaFenDBDataSet.TransactionSingleTBL, BranchCombo.Text, sd, ed)
            Me.LedgerVoucherTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerVoucherTBLTableAdapter.FillByBranchPostingDateRange(Me.DordaFenDBDataSet.LedgerVoucherTBL, BranchCombo.Text, sd, ed)
        End If
        logopnl.Visible = False
        SummaryGrid.Visible = True
        SummaryGrid.Dock = DockStyle.Fill


        ' The copy reads the bound DataGridViews rather than the data tables, so it must run after
        ' both fills have refreshed those grids.
        CopyToSummaryGrid()


    End Sub


    ''' <summary>
    ''' Rebuilds SummaryGrid from the transaction grid and then the ledger grid, and derives the
    ''' per-type totals from the result, so both target grids are cleared first to avoid duplicate
    ''' rows.
    ''' </summary>
    Private Sub CopyToSummaryGrid()


        SummaryGrid.Rows.Clear()
        ' Checked copies every transaction row; unchecked keeps only rows whose column 6 is Sales,
        ' Purchase, Sales Return or Purchase Return, so a Receipt row would be skipped.
        If CheckBox1.Checked Then
            For Each row As DataGridViewRow In TransactionSingleTBLDataGridView.Rows
                If Not row.IsNewRow Then
                    ' Rows.Add returns the new row's index, used here to reach the row for
                    ' colouring. Values are copied by position, so SummaryGrid needs the
                    ' transaction grid's column order and at least 14 columns for the coloured
                    ' cells 7 to 13.
                    Dim sourceRow As DataGridViewRow = SummaryGrid.Rows(SummaryGrid.Rows.Add(GetRowValues(row)))
                    With sourceRow
                        .Cells(7).Style.BackColor = Color.LightGreen
                        .Cells(8).Style.BackColor = Color.LightYellow
                        .Cells(9).Style.BackColor = Color.LightYellow
                        .Cells(10).Style.BackColor = Color.MistyRose
                        .Cells(11).Style.BackColor = Color.MistyRose
                        .Cells(12).Style.BackColor = Color.LightCyan
                        .Cells(13).Style.BackColor = Color.LightCyan
                    End With
                End If
            Next
        Else
            For Each row As DataGridViewRow In TransactionSingleTBLDataGridView.Rows
                If Not row.IsNewRow Then
                    ' An empty cell gives Nothing, which matches none of the four names, so that
                    ' row is skipped.
                    Dim act As String = row.Cells(6).Value?.ToString()
                    If act = "Sales" OrElse act = "Purchase" OrElse act = "Sales Return" OrElse act = "Purchase Return" Then

                        Dim sourceRow As DataGridViewRow = SummaryGrid.Rows(SummaryGrid.Rows.Add(GetRowValues(row)))
                        With sourceRow
                            .Cells(7).Style.BackColor = Color.LightGreen
                            .Cells(8).Style.BackColor = Color.LightYellow
                            .Cells(9).Style.BackColor = Color.LightYellow
                            .Cells(10).Style.BackColor = Color.MistyRose
                            .Cells(11).Style.BackColor = Color.MistyRose
                            .Cells(12).Style.BackColor = Color.LightCyan
                            .Cells(13).Style.BackColor = Color.LightCyan
                        End With
                    End If

                End If
            Next
        End If
        ' Ledger rows are appended after the transactions, uncoloured and also by position, so the
        ' ledger grid's columns must line up with SummaryGrid's.
        For Each row As DataGridViewRow In LedgerVoucherTBLDataGridView.Rows
            If Not row.IsNewRow Then
                SummaryGrid.Rows.Add(GetRowValues(row))
            End If

        Next

        'Voucher summary


        VoucherSummaryGrid.Rows.Clear()
        Dim voucherTotals As New Dictionary(Of String, Decimal)

        ' Groups by column 1 and sums column 5. Example: Sales 100 and Sales 50.5 give one Sales
        ' row of 150.5.
        For Each row As DataGridViewRow In SummaryGrid.Rows
            If Not row.IsNewRow Then
                Dim voucherType As String = row.Cells(1).Value.ToString()
                Dim amount As Decimal = 0
                ' A failed parse leaves amount at 0, so a non-numeric amount still creates or
                ' keeps its type's entry but adds nothing.
                Decimal.TryParse(row.Cells(5).Value.ToString(), amount)

                If voucherTotals.ContainsKey(voucherType) Then
                    voucherTotals(voucherType) += amount
                Else
                    voucherTotals.Add(voucherType, amount)
                End If
            End If
        Next

        ' Display the summary in VoucherSummaryGrid
        For Each kvp As KeyValuePair(Of String, Decimal) In voucherTotals
            VoucherSummaryGrid.Rows.Add(kvp.Key, kvp.Value)
        Next

    End Sub

    Private Function GetRowValues(row As DataGridViewRow) As Object()
        ' VB array bounds are upper indexes, so Count - 1 gives exactly one slot per cell.
        Dim values(row.Cells.Count - 1) As Object
        For i As Integer = 0 To row.Cells.Count - 1
            values(i) = row.Cells(i).Value
        Next
        Return values
    End Function
    Private Sub FillByBranchPostingDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchPostingDateRangeToolStripButton.Click
        Try
            ' The raw text box strings go straight to the query; a failure is reported in a
            ' message box and the table keeps its earlier contents.
            Me.LedgerVoucherTBLTableAdapter.FillByBranchPostingDateRange(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinBranchToolStripTextBox.Text, LedSinPosingDateToolStripTextBox.Text, LedSinPosingDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByMSDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSDateRangeToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, MSDateToolStripTextBox1.Text, MSDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByPostingDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByPostingDateRangeToolStripButton.Click
        Try
            Me.LedgerVoucherTBLTableAdapter.FillByPostingDateRange(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSinPosingDateToolStripTextBox1.Text, LedSinPosingDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        ' The combo is disabled when all branches are chosen because Button4 then ignores its
        ' text.
        If AllCheck.Checked = True Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
    End Sub
End Class
End Namespace
