' This form moves when the user drags a label, and it runs table-adapter filter queries from
' toolbar buttons. Each time it is activated, it loads the settlement rows for the voucher named
' in backvouchername, backvoucherno and the main form's branch. It totals those rows, works out
' the balance against backvoucheramt, and finds the party by looking up the ledger types of the
' credit and debit ledgers. It then lists that party's non-settled entries, and entering a cell of
' that list shows the chosen bill's existing settlements in DataGridView1. The mouse handlers
' share drag, mousex and mousey, and the database code reuses the con/cmd and con5/cmd5 pairs with
' the connection string held on MdiMainFrm.
Imports System.Data.SqlClient
Imports System.Data

Partial Public Class BillWiseSettle02
    Inherits System.Windows.Forms.Form

    'form movment


    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' While MouseDown has set drag, the stored offset stays fixed, so the form keeps the same
        ' position relative to the cursor.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset is taken from the form's corner. For example, a cursor at X 500 with Left 420
        ' gives mousex 80, so moving the cursor to 600 sets Left to 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        ' Validate commits the edit still in the focused control and EndEdit pushes the binding
        ' source's edit into the dataset, so UpdateAll sees every change.
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BillWiseSettle02_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FillByLedLedgerNameLedBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchToolStripButton.Click
        Try
            ' Each filter button fills the dataset table from its toolbar text boxes. A failure is
            ' only shown in a message box, and the table keeps whatever the adapter left in it.
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text, LedBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByLedLedgerNameLedBranchLedStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerNameLedBranchLedStatusToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text, LedStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByToolStripButton.Click
        Try
            Me.BVSettleTableAdapter.FillBy(Me.DordaFenDBDataSet.BVSettle, SettledVCTypeToolStripTextBox.Text, SettledVCNoToolStripTextBox.Text, BranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub LedgerMainTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellContentClick

    End Sub

    Private Sub BVSettleDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BVSettleDataGridView.CellContentClick

    End Sub
    Private Sub FillByMasterVoucherMasterVCNoBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMasterVoucherMasterVCNoBranchToolStripButton.Click

        Try
            Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, MasterVoucherToolStripTextBox.Text, MasterVCNoToolStripTextBox.Text, BranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BillWiseSettle02_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' Activated runs every time the form gains focus, so all of the loading below is repeated
        ' each time the user returns to the form.
        BVSettleTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(Me.DordaFenDBDataSet.BVSettle, backvouchername.Text, backvoucherno.Text, MdiMainFrm.branchlbl.Text)
        Dim tot As String = 0
        Dim A As Integer = 0
        ' Adds up the fifth cell of every BVSettle grid row to give the amount already settled
        ' against this voucher.
        For A = 0 To BVSettleDataGridView.RowCount - 1
            tot = tot + BVSettleDataGridView.Rows(A).Cells(4).Value
        Next
        SettledTot.Text = tot
        enteredamt.Text = backvoucheramt.Text
        SettlecAmtt.Text = SettledTot.Text
        ' Val reads the leading number of each text, so an entered 1000 and a settled 750 give a
        ' balance of 250.
        BalAmtt.Text = Val(enteredamt.Text) - Val(SettlecAmtt.Text)
        ' The format is built from the main form's decimal setting. If that text were N2, 1234.5
        ' would become "1,234.50", and the commas are stripped so that Val and CDbl can later read
        ' "1234.50" whole, since Val stops at a comma.
        Dim mainformat As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        enteredamt.Text = String.Format(mainformat, CDbl(enteredamt.Text))
        enteredamt.Text = enteredamt.Text.Replace(",", "")
        SettlecAmtt.Text = String.Format(mainformat, CDbl(SettlecAmtt.Text))
        SettlecAmtt.Text = SettlecAmtt.Text.Replace(",", "")
        BalAmtt.Text = String.Format(mainformat, CDbl(BalAmtt.Text))
        BalAmtt.Text = BalAmtt.Text.Replace(",", "")
        SettledTot.Text = String.Format(mainformat, CDbl(SettledTot.Text))
        SettledTot.Text = SettledTot.Text.Replace(",", "")


        ' crdr type set
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
        ' con is shared by all three lookups, so it is closed if still open before its connection
        ' string is reset and it is reopened.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName"
        cmd.Parameters.AddWithValue("@LedName", crledtext.Text)
        cmd.ExecuteNonQuery()
        Dim reader As SqlDataReader
        reader = cmd.ExecuteReader()
        ' Only the first matching row is read. If the ledger name has no row, crledgrouptxt keeps
        ' the text it had before.
        If reader.Read Then
            crledgrouptxt.Text = reader.Item(0).ToString
        End If
        con.Close()
        Dim reader2 As SqlDataReader
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName"
        ' Same lookup as above, this time for the debit ledger, filling drledtergrouptxt.
        cmd.Parameters.AddWithValue("@LedName", drledtxt.Text)
        cmd.ExecuteNonQuery()

        reader2 = cmd.ExecuteReader()
        If reader2.Read Then
            drledtergrouptxt.Text = reader2.Item(0).ToString
        End If
        con.Close()

        ' The credit ledger is checked first, so when both sides are Customer or Supplier the
        ' credit ledger becomes the party. If neither side is, partynametxt keeps its previous
        ' value.
        If crledgrouptxt.Text = "Customer" Or crledgrouptxt.Text = "Supplier" Then
            partynametxt.Text = crledtext.Text

        ElseIf drledtergrouptxt.Text = "Customer" Or drledtergrouptxt.Text = "Supplier" Then
            partynametxt.Text = drledtxt.Text
        End If
        Dim reader3 As SqlDataReader
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName"
        ' Looks up the chosen party's own ledger type for partytype, using the same first-row-only
        ' rule.
        cmd.Parameters.AddWithValue("@LedName", partynametxt.Text)
        cmd.ExecuteNonQuery()
        reader3 = cmd.ExecuteReader()
        If reader3.Read Then
            partytype.Text = reader3.Item(0).ToString
        End If
        con.Close()

        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Lists the party's entries in the current branch for the five named voucher types, with
        ' status "Non Settled".
        Me.LedgerMainTBLTableAdapter.AllNonSettled(Me.DordaFenDBDataSet.LedgerMainTBL, partynametxt.Text, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled")
        LedgerMainTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.LedgerMainTBLTableAdapter.AllNonSettled(Me.DordaFenDBDataSet.LedgerMainTBL, partynametxt.Text, MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled")
        RadioButton1.Checked = True
        Dim cellvalueformat As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        ' DefaultCellStyle.Format takes the bare specifier, so the raw decimal setting is used
        ' here rather than the braced String.Format pattern.
        LedgerMainTBLDataGridView.Columns(7).DefaultCellStyle.Format = cellvalueformat
        LedgerMainTBLDataGridView.Columns(8).DefaultCellStyle.Format = cellvalueformat
        LedgerMainTBLDataGridView.Columns(14).DefaultCellStyle.Format = cellvalueformat
        LedgerMainTBLDataGridView.Columns(15).DefaultCellStyle.Format = cellvalueformat
        BVSettleDataGridView.Columns(4).DefaultCellStyle.Format = cellvalueformat
        DataGridView1.Columns(5).DefaultCellStyle.Format = cellvalueformat
        ' backvoucheramt is reformatted only here, after its value was already copied into
        ' enteredamt and formatted there.
        backvoucheramt.Text = String.Format(mainformat, CDbl(backvoucheramt.Text))
        backvoucheramt.Text = backvoucheramt.Text.Replace(",", "")
        ' Orders the non-settled entries by their fifth column, ascending.
        Me.LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns.Item(4), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The voucher name is handed back to the menu form before this form closes.
        MenueFrm.VouvhrTemp.Text = backvouchername.Text

        Me.Close()

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer switches itself off on its first tick, so it fires only once per enabling.
        Timer1.Enabled = False
    End Sub
    Private Sub LedgerMainTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMainTBLDataGridView.CellEnter
        ' Val turns the sixteenth cell into a number, giving 0 when the text has no leading
        ' digits.
        SettleAmt.Text = Val(LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value)
        ' Any error after this point skips to LEP, which clears the labels and the grid and shows
        ' the error. The line above is not covered.
        On Error GoTo LEP
        ' Columns 1 and 5 identify the selected bill, and the same cells are passed below as the
        ' settled voucher's name and number.
        BillName.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value
        BillNo.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value
        totelsettlebill.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(14).Value
        Dim format As String
        format = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Same format-then-strip-commas step as in Activated, so the total stays readable by Val
        ' and CDbl.
        totelsettlebill.Text = String.Format(format, CDbl(totelsettlebill.Text))
        totelsettlebill.Text = totelsettlebill.Text.Replace(",", "")
        con5.ConnectionString = MdiMainFrm.DTConText.Text & ";" & "Persist Security Info=True"
        If con5.State = ConnectionState.Open Then
            con5.Close()
        End If
        con5.Open()
        cmd5 = con5.CreateCommand
        cmd5.CommandType = CommandType.Text
        ' Fetches every settlement row in which the selected bill is the settled voucher within
        ' the current branch.
        cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @SettledVCName and SettledVCNo = @SettledVCNo and Branch = @Branch"
        cmd5.Parameters.AddWithValue("@SettledVCName", CStr(LedgerMainTBLDataGridView.CurrentRow.Cells(1).Value))
        cmd5.Parameters.AddWithValue("@SettledVCNo", CStr(LedgerMainTBLDataGridView.CurrentRow.Cells(5).Value))
        cmd5.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd5.ExecuteNonQuery()
        Dim DT As New DataTable
        ' A new DataTable is filled on every cell entry and replaces the grid's DataSource, so the
        ' previous selection's rows are dropped.
        Dim SDA As New SqlDataAdapter(cmd5)
        SDA.Fill(DT)
        DataGridView1.DataSource = DT
        con5.Close()
        Exit Sub
LEP:
        If con5.State = ConnectionState.Open Then
            con5.Close()
        End If
        BillName.Text = ""
        BillNo.Text = ""
        totelsettlebill.Text = ""
        ' Only the rows of the currently bound table are cleared, so the grid keeps its columns
        ' and its binding.
        Dim oldDT As DataTable = TryCast(DataGridView1.DataSource, DataTable)
        If oldDT IsNot Nothing Then
            oldDT.Rows.Clear()
        End If
        ' Err.Description holds the message of the error that caused the jump to LEP.
        System.Windows.Forms.MessageBox.Show(Err.Description)
    End Sub
End Class
