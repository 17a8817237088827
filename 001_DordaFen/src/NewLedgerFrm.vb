''' <summary>
''' Creates a ledger in LedgerHeadTbl. The section comes from MdiMainFrm.VCTemp (e.g. "Employees",
''' "Ledgers") and, for the fixed sections, decides and locks the account group, as on
''' EditLedgerFrm. Callers may preset the chart-of-accounts titles in TextBox1..TextBox4 and the
''' group in AccountGroupCmb. After saving, the open forms that list ledgers are refilled.
''' </summary>
Public Class NewLedgerFrm

    ''' <summary>
    ''' The drag flag is true only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold
    ''' the cursor's offset from the form's top-left corner at the moment of the press, so the form
    ''' keeps that offset while it is dragged instead of jumping its corner to the cursor.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Example: with Left at 200 and a press at screen X 250, mousex is 50. Moving the cursor to X
    ''' 300 then sets Left to 250.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' The offset is taken from the screen cursor position rather than e.X and e.Y, so it is
    ''' measured against the form and not against the label.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Ends the drag, and the form is repainted once at its final position.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub NewLedgerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each connection string is set before its Fill, so the adapters read the database named
        ' in Form1.DTConText rather than their built-in default.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        ' The section name decides which group is locked, and is the PVoucher key of the
        ' permission query.
        MoveLbl.Text = MdiMainFrm.VCTemp.Text
        ' For any section not listed, such as "Ledgers", LockedGroup stays empty and both group
        ' combos stay enabled for a free choice.
        Dim LockedGroup As String = ""
        Select Case MoveLbl.Text
            Case "Employees" : LockedGroup = "Employee"
            Case "Cash Accounts" : LockedGroup = "Cash"
            Case "Bank Accounts" : LockedGroup = "Bank"
            Case "Expenses" : LockedGroup = "Expenses"
            Case "Incomes" : LockedGroup = "Income"
            Case "Capital" : LockedGroup = "Capital Account"
            Case "Fixed Asset" : LockedGroup = "Fixed Assets"
            Case "Loan Receivables" : LockedGroup = "Loan Receivables"
            Case "Loan Payables" : LockedGroup = "Loan Payables"
        End Select
        If LockedGroup <> "" Then
            AccountGroupCmb.Text = LockedGroup
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If
        ' Called directly so the dashboard group and the MOP controls match the group text,
        ' whether or not setting Text raised the event.
        AccountGroupCmb_SelectedIndexChanged(sender, e)
        ' DisplayMOP is saved from this combo even when it is hidden, so non-Cash and non-Bank
        ' ledgers store "Disable".
        MOPDisplayCmb.Text = "Disable"

        ' Reads PNew for this user and section into pernewtxt, which permissiontimer later checks.
        ' With no matching row, pernewtxt keeps its previous text.
        Using con21 As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con21.Open()
            Dim cmd21 As SqlClient.SqlCommand = con21.CreateCommand
            cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
            cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
            cmd21.Parameters.AddWithValue("@PVoucher", MoveLbl.Text)
            Dim dro21 As SqlClient.SqlDataReader = cmd21.ExecuteReader()
            If dro21.Read Then
                pernewtxt.Text = dro21.Item(0).ToString
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole form each time it is activated, so the shape
    ''' follows the current size.
    ''' </summary>
    Private Sub NewLedgerFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Closes without saving. If LedgerHead is open, it is refilled and its Timer1 is started
    ''' first.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If LedgerHead.Visible = True Then
            LedgerHead.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHead.LedgerHeadTblTableAdapter.Fill(LedgerHead.DordaFenDBDataSet.LedgerHeadTbl)
            LedgerHead.Timer1.Enabled = True
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The dashboard group follows the account group, as on EditLedgerFrm; the MOP display
    ''' setting is offered for Cash and Bank ledgers only.
    ''' </summary>
    Private Sub AccountGroupCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AccountGroupCmb.SelectedIndexChanged
        ' Example: "Supplier" gives "PAYABLES", and a group not listed, such as "Expenses", gives
        ' "NONE".
        Select Case AccountGroupCmb.Text
            Case "Customer", "Loan Receivables" : DashBoardGroupCmb.Text = "RECEIVABLES"
            Case "Supplier", "Loan Payables", "Capital Account", "Current Liabilities" : DashBoardGroupCmb.Text = "PAYABLES"
            Case "Cash" : DashBoardGroupCmb.Text = "CASH ON HAND"
            Case "Bank" : DashBoardGroupCmb.Text = "CASH ON BANK"
            Case "Fixed Assets" : DashBoardGroupCmb.Text = "FIXED ASSETS"
            Case Else : DashBoardGroupCmb.Text = "NONE"
        End Select
        MopdisplayLBL.Visible = (AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank")
        MOPDisplayCmb.Visible = MopdisplayLBL.Visible
    End Sub

    ''' <summary>
    ''' Checks the name and ID as EditLedgerFrm does, rejects a name or ID another ledger already
    ''' uses, and adds the ledger row through the typed table adapter.
    ''' </summary>
    Private Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click
        ' Upper-casing rejects "cash", "Cash" and "CASH" alike, in either the name or the ID.
        If LedNameTxt.Text.ToUpper = "CASH" Or LedIdTxt.Text.ToUpper = "CASH" Then
            MsgForm.MsgLabel.Text = "Cash Ledger Already Exist"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' A value with leading or trailing spaces, such as " Rent", differs from its trimmed form
        ' and is refused, but the box is not trimmed for the user.
        If LedNameTxt.Text <> LedNameTxt.Text.Trim Or LedIdTxt.Text <> LedIdTxt.Text.Trim Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        ' This runs after the space check, so a name made only of spaces is caught above and never
        ' reaches this test.
        If LedNameTxt.Text = "" Or LedIdTxt.Text = "" Or AccountGroupCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleately"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' ExecuteScalar returns Nothing when no row matches, so a match on either the name or the
        ' ID stops the save. Exit Sub inside Using still disposes the connection, and whether
        ' letter case matters follows the database's comparison rules.
        Using con2 As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con2.Open()
            Dim cmd2 As SqlClient.SqlCommand = con2.CreateCommand
            cmd2.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName or LedgID = @LedgID"
            cmd2.Parameters.AddWithValue("@LedName", LedNameTxt.Text)
            cmd2.Parameters.AddWithValue("@LedgID", LedIdTxt.Text)
            If cmd2.ExecuteScalar() IsNot Nothing Then
                MsgForm.MsgLabel.Text = "This Ledger Already Exist."
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            End If
        End Using

        Me.Cursor = Cursors.WaitCursor
        saveclose.Enabled = False

        ' Rows loaded by Fill are unchanged, so Update sends the single added row as an insert.
        Dim Row As DordaFenDBDataSet.LedgerHeadTblRow = Me.DordaFenDBDataSet.LedgerHeadTbl.NewLedgerHeadTblRow()
        Row.LedName = LedNameTxt.Text
        Row.LedgID = LedIdTxt.Text
        Row.LedDescription = DescriptionTxt.Text
        Row.LedLedgerType = AccountGroupCmb.Text
        Row.LedgerUnder = GrupUnderTextBox.Text
        Row.LedAct = GroupActTextBox.Text
        Row.LedDashboardDisplay = DashBoardGroupCmb.Text
        ' "CashOrBank" marks Cash and Bank ledgers. Every other group is stored as "Normal".
        Row.LedAccountSpecific = If(AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank", "CashOrBank", "Normal")
        Row.DisplayMOP = MOPDisplayCmb.Text
        ' With no chart node chosen (e.g. from the classic home's Create New) the path stays NULL,
        ' which ChartOfAccounts' Load places under OTHER ACCOUNTS.
        If TextBox1.Text <> "" Then
            ' Only TextBox1 is tested. TextBox2 to TextBox4 are copied as they are, even when
            ' empty.
            Row.LED_TITTLE = TextBox1.Text
            Row.LED_MAINGROUP = TextBox2.Text
            Row.LED_GROUP = TextBox3.Text
            Row.LED_SUBGROUP = TextBox4.Text
        End If
        Me.DordaFenDBDataSet.LedgerHeadTbl.AddLedgerHeadTblRow(Row)
        Me.LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet.LedgerHeadTbl)

        Me.Cursor = Cursors.Default
        saveclose.Enabled = True

        ' Each open form that lists ledgers is refilled so the new ledger appears in it.
        If RecPayFrm.Visible = True Then
            RecPayFrm.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            RecPayFrm.LedgerHeadTblTableAdapter.Fill(RecPayFrm.DordaFenDBDataSet.LedgerHeadTbl)
        End If
        If Journalfrm3.Visible = True Then
            Journalfrm3.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Journalfrm3.LedgerHeadTblTableAdapter.Fill(Journalfrm3.DordaFenDBDataSet.LedgerHeadTbl)
        End If
        If JournalAdvFrm.Visible = True Then
            JournalAdvFrm.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            JournalAdvFrm.LedgerHeadTblTableAdapter.Fill(JournalAdvFrm.DordaFenDBDataSet.LedgerHeadTbl)
        End If
        If LedgerHead.Visible = True Then
            LedgerHead.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHead.LedgerHeadTblTableAdapter.Fill(LedgerHead.DordaFenDBDataSet.LedgerHeadTbl)
            LedgerHead.Timer1.Enabled = True
        ElseIf ChartOfAccounts.Visible = True Then
            ChartOfAccounts.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ChartOfAccounts.LedgerHeadTblTableAdapter.Fill(ChartOfAccounts.DordaFenDBDataSet.LedgerHeadTbl)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Enter in any field moves focus forward like Tab.
    ''' </summary>
    Private Sub NewLedgerFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Setting Handled stops the form's default Enter action after the Tab is sent.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Characters that would break the list filter are stripped as the user types; the list
    ''' below shows the ledgers with a similar ID.
    ''' </summary>
    Private Sub LedIdTxt_TextChanged(sender As Object, e As EventArgs) Handles LedIdTxt.TextChanged
        ' Assigning Text raises TextChanged again, and that second pass finds nothing left to
        ' strip. Brackets are wrapped for the LIKE filter: "A[1]" gives "LedgID Like
        ' '%A[[]1[]]%'". An empty box leaves the previous filter in place.
        LedIdTxt.Text = System.Text.RegularExpressions.Regex.Replace(LedIdTxt.Text, "[""'!%*`&]", "")
        If LedIdTxt.Text <> "" Then
            ' The first two grid columns are swapped, so the column shown here is the opposite of
            ' the one the name box shows.
            LedgerHeadTblDataGridView.Columns(0).Visible = False
            LedgerHeadTblDataGridView.Columns(1).Visible = True
            LedgerHeadTblBindingSource.Filter = "LedgID Like '%" & System.Text.RegularExpressions.Regex.Replace(LedIdTxt.Text, "[\[\]]", "[$0]") & "%'"
        End If
    End Sub

    ''' <summary>
    ''' An empty ID defaults to the ledger name on entry. Setting the text runs the stripping and
    ''' the ID filter above.
    ''' </summary>
    Private Sub LedIdTxt_GotFocus(sender As Object, e As EventArgs) Handles LedIdTxt.GotFocus
        If LedIdTxt.Text = "" Then LedIdTxt.Text = LedNameTxt.Text
    End Sub

    Private Sub LedNameTxt_TextChanged(sender As Object, e As EventArgs) Handles LedNameTxt.TextChanged
        ' Same stripping and bracket wrapping as the ID box, but the filter is on LedName and grid
        ' column 0 is shown.
        LedNameTxt.Text = System.Text.RegularExpressions.Regex.Replace(LedNameTxt.Text, "[""'!%*`&]", "")
        If LedNameTxt.Text <> "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = True
            LedgerHeadTblDataGridView.Columns(1).Visible = False
            LedgerHeadTblBindingSource.Filter = "LedName Like '%" & System.Text.RegularExpressions.Regex.Replace(LedNameTxt.Text, "[\[\]]", "[$0]") & "%'"
        End If
    End Sub

    Private Sub permissiontimer_Tick(sender As Object, e As EventArgs) Handles permissiontimer.Tick
        ' The timer disables itself first, so the check runs once. Only the exact text "Block"
        ' closes the form, and any other value, or none, leaves it open.
        permissiontimer.Enabled = False
        If pernewtxt.Text = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens the chart-of-accounts selector above other windows. This form stays open behind it.
    ''' </summary>
    Private Sub COABtn_Click(sender As Object, e As EventArgs) Handles COABtn.Click
        ChatOfAccountsSelector.Show()
        ChatOfAccountsSelector.TopMost = True
    End Sub
End Class
