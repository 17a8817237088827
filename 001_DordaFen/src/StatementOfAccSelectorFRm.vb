' Lets the user pick a ledger, a branch and a date range, then hands them to one of several report
' forms. Load fills the branch and ledger tables from the connection string shown on Form1. The
' search box then filters the ledger grid as the user types. Both statement buttons first read the
' user's permission row for 'Statement Of Accounts', then copy the current grid row, branch and
' dates into the target form and start its showtimer. The five category buttons open
' AccountHeadRptFrm as an MDI child with a preset category, then close this selector.
Imports System.Data.SqlClient
Imports System.Windows

Public Class StatementOfAccSelectorFRm
    ''' <summary>
    ''' One connection and command shared by both statement buttons; each click resets the
    ''' connection string and reopens it before querying.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' Drag state for moving the form by MoveLbl: set on mouse down, cleared on mouse up.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured on mouse down so the form keeps the
    ''' same grip point while dragging.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: Left 100 and cursor X 130 give mousex 30; when the cursor reaches X 200,
            ' Left becomes 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub StatementOfAccSelectorFRm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both adapters take their connection string from Form1's text box, so Form1 must already
        ' hold a valid one when this form loads.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' The combo is bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the branches.
        BranchCombo.DisplayMember = "BranchName"
        BranchCombo.DataSource = BranchHeadTblBindingSource
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        '////Branch ////
        BranchCombo.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCombo.Enabled = True
            AllCheck.Enabled = True
        Else
            BranchCombo.Enabled = False
            AllCheck.Enabled = False
        End If
        ItemSearchModeComboBox.Text = "Search By Name"
    End Sub

    Private Sub StatementOfAccSelectorFRm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form each time it is activated, so it matches
        ' the current size.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits a pending grid cell edit and EndEdit pushes it into the DataRow;
        ' without both, UpdateAll would miss the last edit.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SearchBtnn_Click(sender As Object, e As EventArgs) Handles SearchBtnn.Click
    End Sub

    Private Sub FillByLedNameAnyWhereToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedNameAnyWhereToolStripButton.Click
        Try
            ' A failed query is shown in a message box instead of being thrown out of the click
            ' handler.
            Me.LedgerHeadTblTableAdapter.FillByLedNameAnyWhere(Me.DordaFenDBDataSet.LedgerHeadTbl, LedNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        ' CreateCommand yields a fresh command, so @PerUserName is not added a second time on
        ' later clicks.
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim READER9 As SqlDataReader
        Dim dbvesion As String
        READER9 = cmd21.ExecuteReader()
        ' With no permission row, dbvesion stays Nothing; in VB, Nothing = "Block" is False, so
        ' access is allowed.
        If READER9.Read Then
            dbvesion = READER9.Item(0).ToString
        End If
        con21.Close()
        If dbvesion = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' The POS package closes this selector as well as showing the message.
        If MdiMainFrm.PackageLBL.Text = "POS" Then

            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
            Exit Sub
        End If

        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Cells(0) is passed as the account name and Cells(1) as cashorbanktxt; the grid's column
        ' order must keep these positions.
        StandardStatement.AccountNameLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        If AllCheck.Checked = True Then
            StandardStatement.AllCheck.Checked = True
        Else
            StandardStatement.AllCheck.Checked = False
        End If
        StandardStatement.BranchCombo.Text = BranchCombo.Text
        StandardStatement.StartDate.Value = StartDate.Value
        StandardStatement.EndDate.Value = EndDate.Value
        ' A minimized statement form is maximized rather than shown again; otherwise it is brought
        ' to the front with TopMost and Show.
        If StandardStatement.WindowState = FormWindowState.Minimized Then

            StandardStatement.WindowState = FormWindowState.Maximized
            StandardStatement.cashorbanktxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            StandardStatement.showtimer.Enabled = True
        Else
            StandardStatement.TopMost = True
            StandardStatement.Show()
            ' cashorbanktxt is set on both branches, so it always matches the chosen ledger.
            StandardStatement.cashorbanktxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            StandardStatement.showtimer.Enabled = True
        End If

    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs) Handles LrdSrchTxt.TextChanged
        If ItemSearchModeComboBox.Text = "Search By Name" Then
            ' The filter is rebuilt on every keystroke; if the mode text matches neither option,
            ' the previous filter stays.
            LedgerHeadTblBindingSource.Filter = "LedName Like '%" & EscapeLikeText(LrdSrchTxt.Text) & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Search By ID" Then
            LedgerHeadTblBindingSource.Filter = "LedgID Like '%" & EscapeLikeText(LrdSrchTxt.Text) & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Prepares text for a DataColumn Like filter inside single quotes. Quotes are doubled first,
    ''' then each *, %, [ or ] is wrapped in brackets so it matches literally. Example: O'Neil 50%
    ''' becomes O''Neil 50[%].
    ''' </summary>
    Private Function EscapeLikeText(ByVal text As String) As String
        Dim sb As New System.Text.StringBuilder()
        ' Quotes are doubled before the loop, so the loop never brackets a quote and the doubled
        ' pair stays intact.
        For Each c As Char In text.Replace("'", "''")
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub AllCheck_CheckedChanged(sender As Object, e As EventArgs) Handles AllCheck.CheckedChanged
        ' Checking All disables the branch combo, since the report then covers every branch.
        If AllCheck.Checked Then
            BranchCombo.Enabled = False

        Else
            BranchCombo.Enabled = True
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Today's range: both ends equal TodayPicker's value.
        StartDate.Value = TodayPicker.Value
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Example: TodayPicker on the 10th gives StartDate on the 3rd and EndDate on the 10th.
        StartDate.Value = TodayPicker.Value.AddDays(-7)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' Last 30 days, ending at TodayPicker's value.
        StartDate.Value = TodayPicker.Value.AddDays(-30)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        ' Last 365 days, ending at TodayPicker's value.
        StartDate.Value = TodayPicker.Value.AddDays(-365)
        EndDate.Value = TodayPicker.Value
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim READER9 As SqlDataReader
        Dim dbvesion As String
        READER9 = cmd21.ExecuteReader()
        If READER9.Read Then
            dbvesion = READER9.Item(0).ToString
        End If
        con21.Close()
        ' The permission check runs before the Customer/Supplier test, so a blocked user is
        ' refused even for other ledgers.
        If dbvesion = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Only ledgers whose Cells(1) group is exactly Customer or Supplier get a bill-wise
        ' statement; any other group shows a message.
        If LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Customer" Or LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value = "Supplier" Then


            If MdiMainFrm.PackageLBL.Text = "POS" Then

                MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
                MsgForm.Show()
                MsgForm.TopMost = True
                Me.Close()
                Exit Sub
            End If

            If AllCheck.Checked Then
                BillWisePrintForm.AllCheck.Checked = True

            Else
                BillWisePrintForm.AllCheck.Checked = False
            End If
            BillWisePrintForm.BranchCombo.Text = BranchCombo.Text
            BillWisePrintForm.PartyTXT.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            BillWisePrintForm.PartyGroupTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            ' The bill-wise report always opens preset to non-settled vouchers, whatever was
            ' chosen there before.
            BillWisePrintForm.ComboBox1.Text = "Non Settled Vouchers"
            BillWisePrintForm.StartDate.Value = StartDate.Value
            BillWisePrintForm.EndDate.Value = EndDate.Value

            ' Same show-or-maximize rule as the standard statement, with the timer started after
            ' every field is set.
            If BillWisePrintForm.WindowState = FormWindowState.Minimized Then
                BillWisePrintForm.WindowState = FormWindowState.Maximized
                BillWisePrintForm.showtimer.Enabled = True
            Else
                BillWisePrintForm.TopMost = True
                BillWisePrintForm.Show()
                BillWisePrintForm.showtimer.Enabled = True
            End If

        Else
            MsgForm.MsgLabel.Text = "Bill Wise Statement, Suppliers or Customers only."
            MsgForm.Show()
            MsgForm.TopMost = True
        End If

    End Sub

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub LedgerHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellEnter
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub CashBtn_Click(sender As Object, e As EventArgs) Handles CashBtn.Click
        ' The five category buttons differ only in the category string, which is set both as
        ' ComboBox1's text and as the LedDashboardDisplay filter value.
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        AccountHeadRptFrm.ComboBox1.Text = "CASH ON HAND"
        AccountHeadRptFrm.BranchCombo.Text = BranchCombo.Text
        ' The filter value must match the stored LedDashboardDisplay text exactly, including case
        ' and spacing.
        AccountHeadRptFrm.LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='CASH ON HAND'"
        Me.Close()

    End Sub

    Private Sub BankBtn_Click(sender As Object, e As EventArgs) Handles BankBtn.Click
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        AccountHeadRptFrm.ComboBox1.Text = "CASH ON BANK"
        AccountHeadRptFrm.BranchCombo.Text = BranchCombo.Text
        AccountHeadRptFrm.LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='CASH ON BANK'"
        Me.Close()

    End Sub

    Private Sub AssetBtn_Click(sender As Object, e As EventArgs) Handles AssetBtn.Click
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        AccountHeadRptFrm.ComboBox1.Text = "FIXED ASSETS"
        AccountHeadRptFrm.BranchCombo.Text = BranchCombo.Text
        AccountHeadRptFrm.LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='FIXED ASSETS'"
        Me.Close()

    End Sub

    Private Sub ReceivableBtn_Click(sender As Object, e As EventArgs) Handles ReceivableBtn.Click
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        AccountHeadRptFrm.ComboBox1.Text = "RECEIVABLES"
        AccountHeadRptFrm.BranchCombo.Text = BranchCombo.Text
        AccountHeadRptFrm.LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='RECEIVABLES'"
        Me.Close()


    End Sub

    Private Sub PayableBtn_Click(sender As Object, e As EventArgs) Handles PayableBtn.Click
        AccountHeadRptFrm.MdiParent = MdiMainFrm
        AccountHeadRptFrm.Show()
        AccountHeadRptFrm.ComboBox1.Text = "PAYABLES"
        AccountHeadRptFrm.BranchCombo.Text = BranchCombo.Text
        AccountHeadRptFrm.LedgerHeadTblBindingSource.Filter = "LedDashboardDisplay ='PAYABLES'"
        Me.Close()

    End Sub

    Private Sub GroupStatement_Click(sender As Object, e As EventArgs) Handles GroupStatement.Click
        ' Opens the group statement without passing the selected ledger, branch or dates.
        StatementAllStd.Show()
    End Sub
End Class
