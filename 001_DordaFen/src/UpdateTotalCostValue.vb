' Recomputes stored costs for every header row in the single-transaction grid and writes them back
' to the database, then records this update step as done. On load, three table adapters take their
' connection string from Form1's text box and are filled. For each header, the button handler
' filters the detail grid to that header's lines and multiplies two cells into each line's total.
' It saves each line with its own SQL command, then sums the lines into the header and saves that
' too. Last, it marks the matching DataEntryUpd row, saves it and refreshes the main window's copy
' of that table.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class UpdateTotalCostValue

    ''' <summary>
    ''' con/cmd save header totals and con2/cmd2 save line totals; each connection is opened and
    ''' closed around every single command.
    ''' </summary>
    Dim con As New SqlClient.SqlConnection
    Dim cmd As New SqlClient.SqlCommand

    Dim con2 As New SqlClient.SqlConnection
    Dim cmd2 As New SqlClient.SqlCommand

    ''' <summary>
    ''' Validate and EndEdit push pending grid edits into the dataset, so UpdateAll sees them when
    ''' it saves every changed table.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub UpdateTotalCostValue_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The connection strings must be set before any Fill below runs.
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.DataEntryUpdTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.DataEntryUpdTableAdapter.Fill(Me.DordaFenDBDataSet.DataEntryUpd)

        Me.TransactionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionsTBL)
        Me.TransactionSingleTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionSingleTBL)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Label1.Visible = True

        Me.Hide()
        Button1.Enabled = False

        Dim TSRCu As Integer
        ' With 4 grid rows, TSRCu is 5 and TRl runs 1 to 4, one pass per row.
        TSRCu = TransactionSingleTBLDataGridView.RowCount + 1
        ' CurrentRow follows the binding source, so each pass reads the header selected here or by
        ' the MoveNext at the end of the loop.
        Me.TransactionSingleTBLBindingSource.MoveFirst()

        For TRl = 1 To Val(TSRCu) - 1 Step 1
            ' Restricts the detail grid to lines whose four key fields match cells 1 to 4 of the
            ' current header.
            Me.TransactionsTBLBindingSource.Filter = "MVoucherName ='" & FilterText(TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value) & "'and MVoucherType ='" & FilterText(TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value) & "'and MInvNo ='" & FilterText(TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value) & "'and MBranch ='" & FilterText(TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value) & "'"

            Dim Inl As Integer
            For Inl = 0 To (TransactionsTBLDataGridView.RowCount - 1) Step 1
                ' Val turns blank or non-numeric cells into 0; for example, 3 and 2.5 give 7.5.
                TransactionsTBLDataGridView.Rows(Inl).Cells(7).Value = Val(TransactionsTBLDataGridView.Rows(Inl).Cells(6).Value) * Val(TransactionsTBLDataGridView.Rows(Inl).Cells(5).Value)

                con2.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                ' CreateCommand returns a new command each time, so parameters from the previous
                ' line do not carry over.
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Update TransactionsTBL SET MTotalCost = @total where MID = @id"
                cmd2.Parameters.AddWithValue("@total", TransactionsTBLDataGridView.Rows(Inl).Cells(7).Value)
                cmd2.Parameters.AddWithValue("@id", TransactionsTBLDataGridView.Rows(Inl).Cells(8).Value)
                cmd2.ExecuteNonQuery()
                con2.Close()

            Next Inl

            Dim TtlC As String
            TtlC = 0

            ' Adds up the line totals just written to cell 7 of the filtered rows.
            For MM = 0 To (TransactionsTBLDataGridView.RowCount - 1) Step 1
                TtlC = TtlC + TransactionsTBLDataGridView.Rows(MM).Cells(7).Value

            Next MM

            TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = TtlC

            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSTotalCost = @total where MSID = @id"
            cmd.Parameters.AddWithValue("@total", TtlC)
            cmd.Parameters.AddWithValue("@id", TransactionSingleTBLDataGridView.CurrentRow.Cells(6).Value)
            cmd.ExecuteNonQuery()
            con.Close()
            Me.TransactionSingleTBLBindingSource.MoveNext()

        Next TRl

        Me.TransactionSingleTBLBindingSource.MoveFirst()

        ' Narrows DataEntryUpd to the row for this step before its status is set and saved.
        Me.DataEntryUpdBindingSource.Filter = "UpdName = 'Update Total Cost Value'"
        StatusTextBox.Text = "Yes"
        Me.Validate()
        Me.DataEntryUpdBindingSource.EndEdit()
        Me.DataEntryUpdTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Reloads the main window's table so it shows the new status.
        MdiMainFrm.DataEntryUpdTableAdapter.Fill(MdiMainFrm.DordaFenDBDataSet.DataEntryUpd)

        Button1.Enabled = True

        Me.Close()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    Private Function FilterText(value As Object) As String
        ' Doubles single quotes so a value such as AB'C stays a single literal inside the filter
        ' expression.
        Return Convert.ToString(value).Replace("'", "''")
    End Function
End Class
