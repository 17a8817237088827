' Lets the user pick source vouchers of one type for the current party and branch, review their
' lines, and see how much of each line is still pending import. A search loads the header rows
' into TransactionSingleTBL. For each header it then loads that header's lines into
' TransactionsTBL and works out issued and pending quantities per line with a direct SQL sum. It
' marks lines and headers "Imported" or "Non Imported" and writes both tables back through their
' table adapters. Selecting a header reloads and colors its lines, and the line grid recalculates
' quantities as cells are entered and rejects an import quantity above the pending one.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Namespace Global.DordaFen
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    Private Sub TransactionSingleTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellContentClick

    End Sub

    Private Sub TransactionsTBLDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView1.CellContentClick

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each time the form is activated, RectangleShape2 is stretched to the form's current size at
    ''' the top-left corner, so it keeps spanning the whole form after a resize.
    ''' </summary>
    Private Sub ImportingFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Me.Close()
    End Sub
    ''' <summary>
    ''' Toolbar fill of header rows by the four text box values; any exception, such as a failed
    ''' connection, is only shown as a message.
    ''' </summary>
    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSProcessStatusToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Selecting a header row shows its lines. Lines for that voucher name, party and branch are
    ''' loaded fresh, then filtered to the selected invoice number (cell 2), voucher name (cell 1)
    ''' and branch (cell 4), and lines whose MUniqueLineIDVoucher is '0' are excluded.
    ''' </summary>
    Private Sub TransactionSingleTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionSingleTBLDataGridView.CellEnter

        ' The connection string is copied from Form1 before each fill, so the adapter uses the
        ' database currently set there.
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
        ' VoucherSettingTBL is narrowed to the settings of this voucher name and branch, the same
        ' pair used for the lines.
        Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        Me.TransactionsTBLBindingSource.Filter = "MInvNo = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & "' AND MVoucherName = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "' AND MBranch = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value & "' AND MUniqueLineIDVoucher <> '0'"
        TransactionsTBLDataGridView1.Visible = True
        ProcessBtn.Enabled = True


        '''''COLOR CODE
        Dim stra As Integer
        Dim I As Integer = 1


        stra = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        While I < Val(stra)
            ' Cell 62 holds the line status written by searchbtn_Click; "Imported" rows turn green
            ' and every other value black. Setting SelectionForeColor as well keeps the color
            ' while the row is selected.
            Dim Sts As String = TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value
            If Sts = "Imported" Then
                With TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle
                    .ForeColor = Color.Green
                    .SelectionForeColor = Color.Green
                End With

            Else
                With TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle
                    .ForeColor = Color.Black
                    .SelectionForeColor = Color.Black
                End With

            End If

            TransactionsTBLBindingSource.MoveNext()
            I = I + 1
        End While
        ' Column 0 is hidden again after every reload of the lines.
        TransactionsTBLDataGridView1.Columns(0).Visible = False

    End Sub

    ''' <summary>
    ''' Toolbar fill of header rows by type, party and branch; errors are only shown as a message.
    ''' </summary>
    Private Sub FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox1.Text, MSParytToolStripTextBox1.Text, MSBranchToolStripTextBox1.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Toolbar fill of line rows by voucher name, party and branch; errors are only shown as a
    ''' message.
    ''' </summary>
    Private Sub FillByMVoucherNameMPartyMBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMVoucherNameMPartyMBranchToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, MPartyToolStripTextBox1.Text, MBranchToolStripTextBox1.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ShowItemsBtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Copies each line's pending quantity (cell 133) into its import quantity (cell 134), so every
    ''' visible line is set to import all that remains, e.g. pending 6.5 becomes import 6.5. Setting
    ''' values in code does not raise CellEndEdit, so CheckImportQty is not run here, though equal
    ''' values would pass it.
    ''' </summary>
    Private Sub SelectAllBtn_Click(sender As Object, e As EventArgs) Handles SelectAllBtn.Click

        Dim stra As Integer
        Dim I As Integer = 1


        stra = TransactionsTBLDataGridView1.RowCount + 1
        TransactionsTBLBindingSource.MoveFirst()
        While I < Val(stra)

            TransactionsTBLDataGridView1.CurrentRow.Cells(134).Value = TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value
            TransactionsTBLBindingSource.MoveNext()
            I = I + 1
        End While
    End Sub

    ''' <summary>
    ''' Recomputes and saves the import status of every voucher of the chosen type for the current
    ''' party and branch, then refreshes the display. Nothing runs until a voucher type is chosen.
    ''' </summary>
    Private Sub searchbtn_Click(sender As Object, e As EventArgs) Handles searchbtn.Click

        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Voucher.")
            Exit Sub

        End If
        Dim cr As Integer
        Dim ci As Integer
        Dim cn As Integer
        Dim cs As Integer
        Dim ct As Double
        Me.Cursor = Cursors.WaitCursor
        ' Each supported voucher type repeats the same steps with its own literal: load headers by
        ' type, party and branch, then filter the binding source to the same three values. Headers
        ' are reloaded only while MainTransaction2 is visible; otherwise, or for a type not
        ' listed, the loop below works on whatever TransactionSingleTBL already holds.
        If ComboBox1.Text = "Delivery Note" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Delivery Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If
        If ComboBox1.Text = "Quotation" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Quotation'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If

        If ComboBox1.Text = "Proforma Invoice" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If
        If ComboBox1.Text = "Sales Order" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Sales Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If

        If ComboBox1.Text = "Receipt Note" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Receipt Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If
        If ComboBox1.Text = "Purchase Order" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Purchase Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If
        If ComboBox1.Text = "Sales" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Sales'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If

        If ComboBox1.Text = "Job Card" Then

            If MainTransaction2.Visible = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Job Card'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If

        End If

        ' The outer loop visits each header row once (RowCount iterations), moving
        ' TransactionSingleTBLBindingSource and reading the grid's CurrentRow.
        cr = TransactionSingleTBLDataGridView.RowCount + 1


        TransactionSingleTBLBindingSource.MoveFirst()
        ci = 1
        While ci < Val(cr)
            ' Lines for the current header are loaded and filtered exactly as in
            ' TransactionSingleTBLDataGridView_CellEnter, so the inner loop sees only that
            ' invoice's lines.
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(Me.DordaFenDBDataSet.TransactionsTBL, TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value, MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
            Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            Me.TransactionsTBLBindingSource.Filter = "MInvNo = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value & "' AND MVoucherName = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value & "' AND MBranch = '" & TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value & "' AND MUniqueLineIDVoucher <> '0'"
            cn = TransactionsTBLDataGridView1.RowCount + 1
            TransactionsTBLBindingSource.MoveFirst()
            cs = 1
            While cs < Val(cn)
                ' CalculateIssuedQty fills cells 132 and 133 of the current line. A pending
                ' quantity of exactly 0 marks the line "Imported"; any other value, including a
                ' negative one when more was issued than ordered, gives "Non Imported".
                CalculateIssuedQty()

                If TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value = 0 Then

                    TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Imported"
                Else
                    TransactionsTBLDataGridView1.CurrentRow.Cells(62).Value = "Non Imported"

                End If


                ' Each line is committed and written to the database before moving on, so one
                ' adapter Update runs per line.
                Me.Validate()
                Me.TransactionsTBLBindingSource.EndEdit()
                Me.TransactionsTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                TransactionsTBLBindingSource.MoveNext()



                cs = cs + 1

            End While


            ' Header status comes from the sum of all line pendings, skipping the grid's new-row
            ' placeholder. Pendings of 2 and 0 give ct = 2, so the header is "Non Imported"; only
            ' a total of 0 sets cell 5 to "Imported", which also happens when a positive and a
            ' negative pending cancel out.
            ct = 0
            For Each row As DataGridViewRow In TransactionsTBLDataGridView1.Rows
                If Not row.IsNewRow Then
                    ct += Val(row.Cells(133).Value)

                End If
            Next

            If Val(ct) = 0 Then

                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Imported"
            Else

                TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = "Non Imported"
            End If

            ' The header row is committed and saved before the binding source moves to the next
            ' header.
            Me.Validate()
            Me.TransactionSingleTBLBindingSource.EndEdit()
            Me.TransactionSingleTBLTableAdapter.Update(Me.DordaFenDBDataSet)
            TransactionSingleTBLBindingSource.MoveNext()

            ci = ci + 1

        End While
        ' After all statuses are saved, RadioButton1 is checked and StatusWiseSearch runs. The
        ' line grid stays visible only when at least one header row is shown.
        RadioButton1.Checked = True

        StatusWiseSearch()

        If TransactionSingleTBLDataGridView.RowCount = 0 Then
            TransactionsTBLDataGridView1.Visible = False
        Else
            TransactionsTBLDataGridView1.Visible = True

        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox2.Text, MSParytToolStripTextBox2.Text, MSBranchToolStripTextBox2.Text, MSProcessStatusToolStripTextBox1.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Computes how much of the current line has already been taken into the voucher named by
    ''' MainTransaction2.TittleHead. It counts lines in TransactionsTBL whose MUniqueLineIDTarget
    ''' equals this line's id in cell 131, then writes issued and pending back to the grid. It works
    ''' only on CurrentRow and returns at once when there is none.
    ''' </summary>
    Private Sub CalculateIssuedQty()
        Try
            If TransactionsTBLDataGridView1.CurrentRow Is Nothing Then Exit Sub

            Dim issuedQty As Decimal = 0
            Dim targetLineID As String = ""

            ' A DBNull id is sent to the query as an empty string rather than NULL.
            If Not IsDBNull(TransactionsTBLDataGridView1.CurrentRow.Cells(131).Value) Then
                targetLineID = TransactionsTBLDataGridView1.CurrentRow.Cells(131).Value.ToString()
            End If

            ' A new connection is opened for each call, using the current connection string from
            ' Form1.
            Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
                con.Open()
                ' TRY_CONVERT turns a non-numeric MQty into NULL, which SUM skips, and ISNULL
                ' returns 0 when no row matches. For example, MQty values '2', '1.5' and 'x' sum
                ' to 3.500.
                Dim sql = "SELECT ISNULL(SUM(TRY_CONVERT(DECIMAL(18,3), MQty)),0) " &
                          "FROM TransactionsTBL " &
                          "WHERE MVoucherName=@MVoucherName AND MUniqueLineIDTarget=@MUniqueLineIDTarget"

                Using cmd As New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.Add("@MVoucherName", SqlDbType.VarChar).Value = MainTransaction2.TittleHead.Text.Trim()
                    cmd.Parameters.Add("@MUniqueLineIDTarget", SqlDbType.VarChar).Value = targetLineID

                    Dim result = cmd.ExecuteScalar()
                    ' With cell 28 holding 10 and 3.5 already issued, cell 132 gets 3.5 and cell
                    ' 133 gets 10 - 3.5 = 6.5. Val reads a cell 28 whose text does not start with
                    ' a number as 0.
                    If result IsNot DBNull.Value Then
                        issuedQty = Convert.ToDecimal(result)
                    End If
                End Using
            End Using

            'Store the Issued Qty into the grid (Cell 132)
            TransactionsTBLDataGridView1.CurrentRow.Cells(132).Value = issuedQty

            ' Automatically calculate pending qty (Cell 133 = Cell 28 - Cell 132)
            TransactionsTBLDataGridView1.CurrentRow.Cells(133).Value = Val(TransactionsTBLDataGridView1.CurrentRow.Cells(28).Value) - Convert.ToDouble(issuedQty)

        Catch ex As Exception
            ' Any failure, from the connection or a cell conversion, is shown as a critical
            ' message, and the remaining cell assignments are skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Entering any cell of a line queries the database again for that line, so issued and pending
    ''' stay current while the user moves through the grid.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView1.CellEnter
        CalculateIssuedQty()


    End Sub
    ''' <summary>
    ''' Rejects an import quantity (cell 134) larger than the line's pending quantity (cell 133). A
    ''' Nothing cell counts as 0, and TryParse leaves 0 for text that is not a number. Equal values
    ''' pass, but pending 6.5 with an entered 8 is refused and the cell is reset to 0.
    ''' </summary>
    Private Sub CheckImportQty(RowIndex As Integer)
        Try
            If RowIndex < 0 Then Exit Sub

            Dim row = TransactionsTBLDataGridView1.Rows(RowIndex)

            Dim pendingQty As Decimal = 0
            Dim importQty As Decimal = 0

            Decimal.TryParse(If(row.Cells(133).Value, 0).ToString(), pendingQty)
            Decimal.TryParse(If(row.Cells(134).Value, 0).ToString(), importQty)

            If importQty > pendingQty Then
                MsgBox("Quantity to Import cannot be greater than Pending Quantity." &
                   vbCrLf & "Pending Qty : " & pendingQty.ToString("N3") &
                   vbCrLf & "Entered Qty : " & importQty.ToString("N3"),
                   MsgBoxStyle.Exclamation, "Invalid Quantity")

                row.Cells(134).Value = 0

                ' Focus goes back to the import cell in edit mode with its text selected, so the
                ' user can retype the quantity at once.
                TransactionsTBLDataGridView1.CurrentCell = row.Cells(134)
                TransactionsTBLDataGridView1.BeginEdit(True)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Only edits in column 134 are checked; CheckImportQty ignores a RowIndex below 0.
    ''' </summary>
    Private Sub TransactionsTBLDataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView1.CellEndEdit
        Try
            ' Column 134 = IMPORT QTY Column
            If e.ColumnIndex = 134 Then CheckImportQty(e.RowIndex)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
End Namespace
