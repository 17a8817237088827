' Computes a running stock balance for each row of the transactions grid, and lets the user export
' that grid to Excel. The stock handler steps the binding source from the first row to the last.
' For each row it sums incoming and outgoing quantities in TransactionsTBL between the OldDt
' picker date and the row's own date, matching the row's branch, its item code and, when one is
' present, its batch code. The net figure is written back into column 56 of that same row. The
' export handler passes the grid to ExportVisibleColumnsToExcel.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports Microsoft.Reporting.WinForms
Imports System.Data.Common
Imports QRCoder
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO.Packaging
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value is read through CurrentRow, so the loop relies on MoveFirst and MoveNext on
    ''' TransactionsTBLBindingSource moving the grid's current row in step with it.
    ''' </summary>
    Private Sub StockBtn_Click(sender As Object, e As EventArgs) Handles StockBtn.Click
        Dim totalrows As Integer = TransactionsTBLDataGridView.RowCount

        TransactionsTBLBindingSource.MoveFirst()

        For i As Integer = 1 To totalrows
            Dim StartDate As Date = OldDt.Value
            ' The end date is the row's own date from column 0, so each row gets the balance as of
            ' its transaction, including that day because SQL BETWEEN includes both ends.
            Dim EndDate As Date = Convert.ToDateTime(TransactionsTBLDataGridView.CurrentRow.Cells(0).Value)
            Dim branch As String = TransactionsTBLDataGridView.CurrentRow.Cells(1).Value.ToString
            Dim itmcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(14).Value.ToString
            Dim batchValue As Object = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
            ' A missing, DBNull or blank batch drops the batch filter, so the total then covers
            ' every batch of the item in that branch.
            Dim batchIsEmpty As Boolean = batchValue Is Nothing OrElse IsDBNull(batchValue) OrElse batchValue.ToString.Trim = ""

            ' A new connection is opened and closed for each row, and both sum queries share it.
            Using DTConnection As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                DTConnection.Open()

                Dim SumSql As String

                If batchIsEmpty Then
                    SumSql = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"
                Else
                    SumSql = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode"
                End If

                Using cmd As New SqlCommand(SumSql, DTConnection)
                    cmd.Parameters.Add("@StartDate", SqlDbType.Date).Value = StartDate
                    cmd.Parameters.Add("@EndDate", SqlDbType.Date).Value = EndDate
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar).Value = branch
                    cmd.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = itmcode

                    If Not batchIsEmpty Then
                        cmd.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = batchValue.ToString
                    End If

                    Dim sumResult As Object = cmd.ExecuteScalar()
                    ' SUM returns NULL when no rows match, which becomes 0 here instead of making
                    ' Convert.ToInt32 throw.
                    Dim qtyIn As Integer = If(Not IsDBNull(sumResult) AndAlso sumResult IsNot Nothing, Convert.ToInt32(sumResult), 0)

                    Dim SumSql2 As String

                    If batchIsEmpty Then
                        SumSql2 = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode"
                    Else
                        SumSql2 = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode"
                    End If

                    Using cmd2 As New SqlCommand(SumSql2, DTConnection)
                        cmd2.Parameters.Add("@StartDate", SqlDbType.Date).Value = StartDate
                        cmd2.Parameters.Add("@EndDate", SqlDbType.Date).Value = EndDate
                        cmd2.Parameters.Add("@Branch", SqlDbType.VarChar).Value = branch
                        cmd2.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = itmcode

                        If Not batchIsEmpty Then
                            cmd2.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = batchValue.ToString
                        End If

                        Dim sumResult2 As Object = cmd2.ExecuteScalar()
                        Dim qtyOut As Integer = If(Not IsDBNull(sumResult2) AndAlso sumResult2 IsNot Nothing, Convert.ToInt32(sumResult2), 0)

                        ' For example, 120 units in and 45 out over the range give 75, and more
                        ' out than in gives a negative balance.
                        TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = qtyIn - qtyOut
                    End Using
                End Using

                DTConnection.Close()
            End Using

            TransactionsTBLBindingSource.MoveNext()
        Next
    End Sub

    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(TransactionsTBLDataGridView)
    End Sub
End Class
