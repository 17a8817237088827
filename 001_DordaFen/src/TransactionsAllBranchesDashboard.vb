' A dashboard form that totals transactions per branch for a chosen voucher type and date range,
' then shows grand totals. On load it fills the branch list and reads two permission values for
' the current user into viewtxt and showprofittxt. ShowBtn uses viewtxt to refuse the report and
' showprofittxt to hide profit. ShowBtn loads the dated transactions, walks the branch rows,
' filters the transaction grid to each branch in turn and writes five sums into that branch row.
' Those branch columns are then summed into the grand-total boxes.
Imports System.Data.SqlClient


Imports Microsoft.Reporting.WinForms

Public Class TransactionsAllBranchesDashboard

    ''' <summary>
    ''' con20/cmd20 serve only the all-branch permission lookup at load, and con21/cmd21 only the
    ''' profit permission lookup.
    ''' </summary>
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' The form's corner is set to the cursor minus the offset captured on MouseDown, so the
    ''' grabbed point stays under the pointer. Example: Left 100 and cursor X 130 give mousex 30,
    ''' and a cursor at 200 then puts Left at 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl, so plain mouse movement does not
    ''' move the form.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' EndEdit commits the pending branch row edit before UpdateAll writes every changed table of
    ''' the dataset.
    ''' </summary>
    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub TransactionsAllBranchesDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string comes from Form1's text box before Fill, the same source
        ' every query here uses.
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        ' This voucher type is part of every transaction filter, so the report shows Sales until
        ' the user picks another type.
        VoucherTypeCombo.Text = "Sales"
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then con20.Close()
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        ' If the user has no row for this permission, viewtxt keeps whatever text it already had,
        ' and ShowBtn refuses only on the exact value "Block".
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Access All Branch Transactions Summary'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim dr20 As SqlDataReader = cmd20.ExecuteReader
        If dr20.Read Then
            viewtxt.Text = dr20(0).ToString
        End If
        con20.Close()

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The PView value for this permission lands in showprofittxt, which ShowBtn checks to hide
        ' the profit column and total.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Profit On Branch Transactions Summary'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader
        If dr21.Read Then
            showprofittxt.Text = dr21(0).ToString
        End If
        con21.Close()
    End Sub

    Private Sub FillByMSDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSDateRangeToolStripButton.Click
        Try
            ' The range comes from two toolstrip text boxes as typed, and any failure is shown as
            ' a message instead of propagating.
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, Me.MSDateToolStripTextBox.Text, Me.MSDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ShowBtn_Click(sender As Object, e As EventArgs) Handles ShowBtn.Click
        ' Only the exact text "Block" denies access, so an empty or any other value lets the
        ' report run.
        If viewtxt.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' CStr turns the picker values into strings in the current culture's date format
            ' before they are passed to the range query.
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, CStr(StartDate.Value), CStr(EndDate.Value))

            Dim TotalRowCount As Integer
            ' With Movepos starting at 1 and the test Movepos < RowCount + 1, the loop runs once
            ' per grid row. Example: 3 rows give TotalRowCount 4 and passes at 1, 2 and 3. It
            ' relies on the grid's CurrentRow following the binding source position.
            TotalRowCount = BranchHeadTblDataGridView.RowCount + 1
            BranchHeadTblBindingSource.MoveFirst()
            Dim Movepos As Integer = 1
            While Movepos < Val(TotalRowCount)
                ' Quotes are doubled so a branch or voucher name containing an apostrophe stays a
                ' valid filter literal. The transaction grid then holds only this branch's rows of
                ' this type, and the sums below read those rows.
                TransactionSingleTBLBindingSource.Filter = "MSBranch = '" & Convert.ToString(BranchHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and MSVoucherType ='" & VoucherTypeCombo.Text.Replace("'", "''") & "'"
                ' The totals are declared as String, but + with a numeric cell makes Visual Basic
                ' add them as numbers and store the result back as text. Example: "0" plus 150
                ' gives "150".
                Dim t3 As String = 0
                For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    t3 = t3 + TransactionSingleTBLDataGridView.Rows(i).Cells(6).Value
                Next

                ' Cell 6 of the transactions is the net amount, written to branch column 1, which
                ' feeds nettotal.
                BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = t3

                Dim t4 As String = 0
                For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    t4 = t4 + TransactionSingleTBLDataGridView.Rows(i).Cells(10).Value
                Next
                ' Cell 10 goes to branch column 2, which feeds cashtotal.
                BranchHeadTblDataGridView.CurrentRow.Cells(2).Value = t4


                Dim t5 As String = 0
                For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    t5 = t5 + TransactionSingleTBLDataGridView.Rows(i).Cells(12).Value
                Next
                ' Cell 12 goes to branch column 3, which feeds banktotal.
                BranchHeadTblDataGridView.CurrentRow.Cells(3).Value = t5


                Dim t6 As String = 0
                For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    t6 = t6 + TransactionSingleTBLDataGridView.Rows(i).Cells(14).Value
                Next
                ' Cell 14 goes to branch column 4, which feeds credittotal.
                BranchHeadTblDataGridView.CurrentRow.Cells(4).Value = t6

                Dim t7 As String = 0
                For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
                    t7 = t7 + TransactionSingleTBLDataGridView.Rows(i).Cells(7).Value
                Next
                ' Cell 7 is profit, written to branch column 5, which is hidden when profit is
                ' blocked.
                BranchHeadTblDataGridView.CurrentRow.Cells(5).Value = t7

                BranchHeadTblBindingSource.MoveNext()
                Movepos = Movepos + 1

            End While
            BranchHeadTblBindingSource.MoveFirst()

            ' Grand totals are taken from the branch grid columns just filled, not from the
            ' transactions.
            Dim total1 As String = 0
            For i As Integer = 0 To BranchHeadTblDataGridView.RowCount - 1
                total1 = total1 + BranchHeadTblDataGridView.Rows(i).Cells(1).Value
            Next
            nettotal.Text = total1

            Dim total2 As String = 0
            For i As Integer = 0 To BranchHeadTblDataGridView.RowCount - 1
                total2 = total2 + BranchHeadTblDataGridView.Rows(i).Cells(2).Value
            Next
            cashtotal.Text = total2
            Dim total3 As String = 0
            For i As Integer = 0 To BranchHeadTblDataGridView.RowCount - 1
                total3 = total3 + BranchHeadTblDataGridView.Rows(i).Cells(3).Value
            Next
            banktotal.Text = total3
            Dim total4 As String = 0
            For i As Integer = 0 To BranchHeadTblDataGridView.RowCount - 1
                total4 = total4 + BranchHeadTblDataGridView.Rows(i).Cells(4).Value
            Next
            credittotal.Text = total4
            Dim total5 As String = 0
            For i As Integer = 0 To BranchHeadTblDataGridView.RowCount - 1


                total5 = total5 + BranchHeadTblDataGridView.Rows(i).Cells(5).Value
            Next
            totalprofit.Text = total5


            Dim cdp As String
            ' One format string from the main form serves both as the grid column format and,
            ' wrapped as {0:...}, for the total boxes.
            cdp = MdiMainFrm.ComDesimalPlsTextBox.Text
            BranchHeadTblDataGridView.Columns(1).DefaultCellStyle.Format = cdp

            BranchHeadTblDataGridView.Columns(2).DefaultCellStyle.Format = cdp
            BranchHeadTblDataGridView.Columns(3).DefaultCellStyle.Format = cdp
            BranchHeadTblDataGridView.Columns(4).DefaultCellStyle.Format = cdp
            BranchHeadTblDataGridView.Columns(5).DefaultCellStyle.Format = cdp

            TransactionSingleTBLDataGridView.Columns(6).DefaultCellStyle.Format = cdp

            TransactionSingleTBLDataGridView.Columns(7).DefaultCellStyle.Format = cdp

            TransactionSingleTBLDataGridView.Columns(10).DefaultCellStyle.Format = cdp

            TransactionSingleTBLDataGridView.Columns(12).DefaultCellStyle.Format = cdp
            TransactionSingleTBLDataGridView.Columns(14).DefaultCellStyle.Format = cdp
            Dim req As String
            req = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            If Not cashtotal.Text = "" Then
                ' The total is parsed back to Double, formatted, and then stripped of commas.
                ' Example: format N2 and 1234.5 give "1,234.50", then "1234.50".
                cashtotal.Text = String.Format(req, CDbl(cashtotal.Text))
                cashtotal.Text = cashtotal.Text.Replace(",", String.Empty)
            End If

            If Not banktotal.Text = "" Then
                banktotal.Text = String.Format(req, CDbl(banktotal.Text))
                banktotal.Text = banktotal.Text.Replace(",", String.Empty)
            End If
            If Not credittotal.Text = "" Then
                credittotal.Text = String.Format(req, CDbl(credittotal.Text))
                credittotal.Text = credittotal.Text.Replace(",", String.Empty)
            End If

            If Not totalprofit.Text = "" Then
                totalprofit.Text = String.Format(req, CDbl(totalprofit.Text))
                totalprofit.Text = totalprofit.Text.Replace(",", String.Empty)
            End If

            If Not nettotal.Text = "" Then
                nettotal.Text = String.Format(req, CDbl(nettotal.Text))
                nettotal.Text = nettotal.Text.Replace(",", String.Empty)
            End If
            ' Profit is summed regardless and only hidden afterwards, in both grids and in the
            ' total box.
            If showprofittxt.Text = "Block" Then
                BranchHeadTblDataGridView.Columns(5).Visible = False
                TransactionSingleTBLDataGridView.Columns(7).Visible = False
                totalprofit.Text = "Hidden"

            End If
            ' The panel is hidden once results are shown, and Button94 makes it visible again.
            Panel1.Visible = False

        End If
    End Sub

    Private Sub BranchHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BranchHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub BranchHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles BranchHeadTblDataGridView.CellEnter
        ' This applies the same filter as the ShowBtn loop, so entering a cell of a branch row
        ' shows that branch's transactions of the selected type.
        TransactionSingleTBLBindingSource.Filter = "MSBranch = '" & Convert.ToString(BranchHeadTblDataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and MSVoucherType ='" & VoucherTypeCombo.Text.Replace("'", "''") & "'"


    End Sub

    Private Sub TransactionsAllBranchesDashboard_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle is resized to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        Panel1.Visible = True
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
