' Shows the ledger lines of one voucher in a borderless form that the user drags by a label. On
' load, the form reads the voucher's rows using the connection string and branch held by other
' open forms. It then totals the debit and credit columns and shows the totals and their
' difference as text, formatted to the company's decimal setting. The toolbar can refill the grid
' by typed branch, voucher name and number, and can save edits back through the table adapter
' manager.
Namespace Global.DordaFen
Public Class JV_Tracking
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's corner so that MouseMove keeps that offset and
    ''' the form does not jump under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub JV_Tracking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before the fill. CInt throws if the voucher number
        ' label does not hold an integer.
        LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerMainTBLTableAdapter.FillBy_Branch_Vouchr_VoucherNumber(DordaFenDBDataSet.LedgerMainTBL, MdiMainFrm.branchlbl.Text, VoucherLBL.Text, CInt(VoucherNoLBL.Text))
        ' The filter hides Inventory and blank ledger rows, so the grid and both totals leave them
        ' out.
        LedgerMainTBLBindingSource.Filter = "LedLedgerName <> 'Inventory' AND LedLedgerName <> ''"
        'DataGridView FormatCell Decimal Places
        Dim DecimalPlaceStg As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        LedgerMainTBLDataGridView.Columns(4).DefaultCellStyle.Format = DecimalPlaceStg
        LedgerMainTBLDataGridView.Columns(5).DefaultCellStyle.Format = DecimalPlaceStg

        'Totaldr
        Dim totdr As String = CStr(0)
        ' Sums column 4, the debit column, over the grid rows that pass the filter.
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            totdr += LedgerMainTBLDataGridView.Rows(i).Cells(4).Value
        Next
        totaldr.Text = totdr
        'Totalcr
        Dim totcr As String = CStr(0)
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            totcr += LedgerMainTBLDataGridView.Rows(i).Cells(5).Value
        Next
        totalcr.Text = totcr
        'bal
        bal.Text = CStr(Val(totaldr.Text) - Val(totalcr.Text))
        'Formating Decimal-PlacesxtraStg
        Dim ComdecimalXtrStg As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' With a format such as N2, 1234.5 becomes "1,234.50" and then "1234.50" once the commas
        ' are removed.
        totaldr.Text = String.Format(ComdecimalXtrStg, CType(totaldr.Text, Double))
        totaldr.Text = totaldr.Text.Replace(",", String.Empty)
        totalcr.Text = String.Format(ComdecimalXtrStg, CType(totalcr.Text, Double))
        totalcr.Text = totalcr.Text.Replace(",", String.Empty)
        bal.Text = String.Format(ComdecimalXtrStg, CType(bal.Text, Double))
        bal.Text = bal.Text.Replace(",", String.Empty)
    End Sub

    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        ' Validate commits the pending edit in the active control, and EndEdit pushes it into the
        ' table, so UpdateAll sees it.
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillBy_Branch_Vouchr_VoucherNumberToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBy_Branch_Vouchr_VoucherNumberToolStripButton.Click
        Try
            Me.LedgerMainTBLTableAdapter.FillBy_Branch_Vouchr_VoucherNumber(Me.DordaFenDBDataSet.LedgerMainTBL, LedBranchToolStripTextBox.Text, LedVoucherNameToolStripTextBox.Text, CInt(LedVoucherNumberToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub JV_Tracking_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub


End Class
End Namespace
