' A borderless window for editing an existing ledger: the name it had when the form opened sits in
' LedgerNameTxtMain, and the new name and attributes come from the other boxes. On load it fills
' the ledger and account-group tables using the connection string in Form1.DTConText. It then
' derives the dashboard category and payment-mode visibility from the account group, and reads the
' user's permission for the voucher named by the caption, which permissiontimer enforces later.
' Saving first validates the name and ID and rejects a name held by another ledger. It then runs a
' fixed series of UPDATE statements keyed on the old name: group attributes are copied into the
' ledger, main and voucher tables, and only after that is the ledger renamed in every column that
' refers to it. Finally it reloads the ledger lists of open forms that show them and closes.
Imports System.Data.SqlClient

Public Class EditLedgerFrm

    ''' <summary>
    ''' con and cmd are reused for every UPDATE in saveclose_Click; each use reopens the connection
    ''' and replaces cmd with a fresh command from CreateCommand, so no parameters carry over from
    ''' one statement to the next.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' con2 and cmd2 serve only the duplicate-name lookup in saveclose_Click.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand

    ''' <summary>
    ''' con21 and cmd21 serve only the permission lookup run during load.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' drag, mousex and mousey let the caption label MoveLbl move the window; mousex and mousey
    ''' hold the cursor's offset from the form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' While the button is held, the form is placed so the cursor keeps the same offset. Example:
    ''' pressing at screen (500, 300) on a form at (450, 280) stores (50, 20); moving the cursor to
    ''' (600, 400) then puts the form at (550, 380).
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Releasing ends the drag, and Refresh repaints the form at its final place.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' The starting group is read from tempgrouptxt and the caption from MdiMainFrm.VCTemp, so both
    ''' must already hold their values when the form loads.
    ''' </summary>
    Private Sub NewLedgerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both adapters get their connection string at runtime from Form1.DTConText before
        ' filling, so the grid and the group list come from the same database that the save writes
        ' to.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        AccountGroupCmb.Text = tempgrouptxt.Text

        MoveLbl.Text = MdiMainFrm.VCTemp.Text

        ' Maps the account group to a dashboard category. Customer and Loan Receivables give
        ' RECEIVABLES; Supplier, Loan Payables, Capital Account and Current Liabilities give
        ' PAYABLES; Cash, Bank and Fixed Assets get their own categories; any other group, e.g.
        ' Expenses, gives NONE. AccountGroupCmb_SelectedIndexChanged repeats this table, so the
        ' two must be changed together.
        If AccountGroupCmb.Text = "Customer" Or AccountGroupCmb.Text = "Supplier" Or AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank" Or AccountGroupCmb.Text = "Fixed Assets" Or AccountGroupCmb.Text = "Loan Receivables" Or AccountGroupCmb.Text = "Loan Payables" Or AccountGroupCmb.Text = "Capital Account" Or AccountGroupCmb.Text = "Current Liabilities" Then
            If AccountGroupCmb.Text = "Customer" Then
                DashBoardGroupCmb.Text = "RECEIVABLES"
            End If
            If AccountGroupCmb.Text = "Supplier" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Cash" Then
                DashBoardGroupCmb.Text = "CASH ON HAND"
            End If
            If AccountGroupCmb.Text = "Bank" Then
                DashBoardGroupCmb.Text = "CASH ON BANK"
            End If
            If AccountGroupCmb.Text = "Fixed Assets" Then
                DashBoardGroupCmb.Text = "FIXED ASSETS"
            End If
            If AccountGroupCmb.Text = "Loan Receivables" Then
                DashBoardGroupCmb.Text = "RECEIVABLES"
            End If
            If AccountGroupCmb.Text = "Loan Payables" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Capital Account" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Current Liabilities" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
        Else
            DashBoardGroupCmb.Text = "NONE"
        End If

        ' Captions for a fixed kind of ledger force the group and lock both combos. The dashboard
        ' mapping above was computed from the group copied from tempgrouptxt, while the forced
        ' value set here is what the save writes to LedLedgerType.
        If MoveLbl.Text = "Employees" Then
            AccountGroupCmb.Text = "Employee"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Cash Accounts" Then
            AccountGroupCmb.Text = "Cash"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Bank Accounts" Then
            AccountGroupCmb.Text = "Bank"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Expenses" Then
            AccountGroupCmb.Text = "Expenses"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Incomes" Then
            AccountGroupCmb.Text = "Income"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Capital" Then
            AccountGroupCmb.Text = "Capital Account"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Fixed Asset" Then
            AccountGroupCmb.Text = "Fixed Assets"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Loan Receivables" Then
            AccountGroupCmb.Text = "Loan Receivables"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        If MoveLbl.Text = "Loan Payables" Then
            AccountGroupCmb.Text = "Loan Payables"
            AccountGroupCmb.Enabled = False
            DashBoardGroupCmb.Enabled = False
        End If

        'USER PERMISSION QUERY

        con21.ConnectionString = Form1.DTConText.Text
        ' The caption doubles as the PVoucher key, so the permission row is found by the text
        ' shown in MoveLbl together with the user name from MdiMainFrm.UserLBL.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.Parameters.AddWithValue("@PVoucher", MoveLbl.Text)
        cmd21.ExecuteNonQuery()
        Dim dro21 As SqlDataReader = cmd21.ExecuteReader()
        ' Only the first column of the first row is used. When no row matches, pernewtxt keeps
        ' whatever text it already had, and permissiontimer_Tick acts only on the exact value
        ' Block.
        If dro21.Read Then
            pernewtxt.Text = dro21.Item(0).ToString
        End If
        con21.Close()

        ' The payment-mode display option is shown only for the Cash and Bank groups. For other
        ' groups it is hidden, but its text is still written to DisplayMOP on save.
        If AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank" Then
            MopdisplayLBL.Visible = True
            MOPDisplayCmb.Visible = True
        Else
            MopdisplayLBL.Visible = False
            MOPDisplayCmb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' On each activation the shape is set to the form's Width and Height at the origin, so it
    ''' keeps matching the form's size.
    ''' </summary>
    Private Sub NewLedgerFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Closing without saving still reloads the LedgerHead list when it is open and enables its
    ''' Timer1, just as a successful save does for that form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If LedgerHead.Visible = True Then
            LedgerHead.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHead.LedgerHeadTblTableAdapter.Fill(LedgerHead.DordaFenDBDataSet.LedgerHeadTbl)
            LedgerHead.Timer1.Enabled = True
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the dashboard category and payment-mode visibility whenever another group is
    ''' picked, using the same table as the load handler.
    ''' </summary>
    Private Sub AccountGroupCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AccountGroupCmb.SelectedIndexChanged

        If AccountGroupCmb.Text = "Customer" Or AccountGroupCmb.Text = "Supplier" Or AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank" Or AccountGroupCmb.Text = "Fixed Assets" Or AccountGroupCmb.Text = "Loan Receivables" Or AccountGroupCmb.Text = "Loan Payables" Or AccountGroupCmb.Text = "Capital Account" Or AccountGroupCmb.Text = "Current Liabilities" Then
            If AccountGroupCmb.Text = "Customer" Then
                DashBoardGroupCmb.Text = "RECEIVABLES"
            End If
            If AccountGroupCmb.Text = "Supplier" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Cash" Then
                DashBoardGroupCmb.Text = "CASH ON HAND"
            End If
            If AccountGroupCmb.Text = "Bank" Then
                DashBoardGroupCmb.Text = "CASH ON BANK"
            End If
            If AccountGroupCmb.Text = "Fixed Assets" Then
                DashBoardGroupCmb.Text = "FIXED ASSETS"
            End If
            If AccountGroupCmb.Text = "Loan Receivables" Then
                DashBoardGroupCmb.Text = "RECEIVABLES"
            End If
            If AccountGroupCmb.Text = "Loan Payables" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Capital Account" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
            If AccountGroupCmb.Text = "Current Liabilities" Then
                DashBoardGroupCmb.Text = "PAYABLES"
            End If
        Else
            DashBoardGroupCmb.Text = "NONE"
        End If

        If AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank" Then
            MopdisplayLBL.Visible = True
            MOPDisplayCmb.Visible = True
        Else
            MopdisplayLBL.Visible = False
            MOPDisplayCmb.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: validation, duplicate check, attribute updates keyed on the old
    ''' name in LedgerNameTxtMain, renames to LedNameTxt, then a refresh of open forms. The new name
    ''' is written only in the rename block, which must stay after every statement that still
    ''' matches on the old name.
    ''' </summary>
    Private Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click

        ' This stays Nothing when no ledger has the typed name, and the check below treats
        ' Nothing as no match.
        Dim cashavail As String = Nothing

        ' Only the first and last characters of the name and the ID are taken, for the leading and
        ' trailing space check below. Left and Right return an empty string for empty text, so an
        ' empty box passes that check and is caught by the empty-field check after it.
        Dim CheckChar, CheckChar2 As String
        Dim CheckChar3 As String = LedNameTxt.Text
        CheckChar = Microsoft.VisualBasic.Left(CheckChar3, 1)
        Dim CheckChar33 As String = LedNameTxt.Text
        CheckChar2 = Microsoft.VisualBasic.Right(CheckChar33, 1)

        Dim CheckCharID, CheckCharID2 As String
        Dim CheckCharID3 As String = LedIdTxt.Text
        CheckCharID = Microsoft.VisualBasic.Left(CheckCharID3, 1)
        Dim CheckCharID33 As String = LedIdTxt.Text
        CheckCharID2 = Microsoft.VisualBasic.Right(CheckCharID33, 1)

        'ISSUE-007 NEW ##############################################################################################################################################################################################
        If LedNameTxt.Text = "CASH" Or LedIdTxt.Text = "CASH" Or LedNameTxt.Text = "cash" Or LedIdTxt.Text = "cash" Or LedNameTxt.Text = "Cash" Or LedIdTxt.Text = "Cash" Then
            ' Only the three exact spellings CASH, cash and Cash are refused, in either box, so a
            ' mixed spelling such as CaSh goes on to the database checks. This test runs before
            ' the space check, so " Cash" is stopped by the space rule instead.
            MsgForm.MsgLabel.Text = "Cash Ledger Already Exist"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        'ISSUE-007 NEW ##############################################################################################################################################################################################

        If CheckChar = " " Or CheckChar2 = " " Or CheckCharID = " " Or CheckCharID2 = " " Then
            ' Example: the name "Rent " has a space as its last character, so the unwanted-spaces
            ' window opens and nothing is saved; inner spaces, as in "Office Rent", are allowed.
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        If LedNameTxt.Text = "" Or LedIdTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleately"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' The lookup uses the new name typed in LedNameTxt, and cashavail receives the stored
        ' LedName of the first matching row.
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @LedName"
        cmd2.Parameters.AddWithValue("@LedName", LedNameTxt.Text)
        cmd2.ExecuteNonQuery()
        Dim dro21 As SqlDataReader = cmd2.ExecuteReader()
        If dro21.Read Then
            cashavail = dro21.Item(0).ToString
        End If
        con2.Close()

        ' A match is accepted only when it is the ledger's own current name, so saving without a
        ' rename passes. The row found is compared with the old name, so any name the database
        ' collation treats as equal to another ledger's name is rejected.
        If cashavail IsNot Nothing AndAlso cashavail <> LedgerNameTxtMain.Text Then
            MsgForm.MsgLabel.Text = "This Ledger Already Exist."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' From here on nothing more is validated. The statements below run one after another on
        ' the UI thread, each opening and closing con, and each commits on its own with no
        ' enclosing transaction, so rows already updated stay updated if a later statement throws.
        Me.Cursor = Cursors.WaitCursor 'change cursor to hourglass type
        saveclose.Enabled = False

        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The attribute columns of LedgerHeadTbl are written first, while LedName still holds the
        ' old name; after the rename further down, a WHERE on the old name would match nothing.
        cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", LedIdTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LedDescription = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", DescriptionTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        ' A closed SqlConnection keeps its connection string, so con reopens against the same
        ' database without the string being set again.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LedLedgerType = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", AccountGroupCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LedgerUnder = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", GrupUnderTextBox.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LedAct = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", GroupActTextBox.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LedDashboardDisplay = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", DashBoardGroupCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LED_TITTLE = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", TextBox1.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LED_MAINGROUP = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", TextBox2.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LED_GROUP = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", TextBox3.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerHeadTbl SET LED_SUBGROUP = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", TextBox4.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO LEDGERMAINTBL

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The same group and parent values are copied into the LedgerMainTBL rows that name this
        ' ledger, ahead of the LedLedgerName rename below.
        cmd.CommandText = "Update LedgerMainTBL SET LedGroup = @Value where LedLedgerName = @OldName"
        cmd.Parameters.AddWithValue("@Value", AccountGroupCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerMainTBL SET LedUnder = @Value where LedLedgerName = @OldName"
        cmd.Parameters.AddWithValue("@Value", GrupUnderTextBox.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO LEDGERVOUCHERTBL

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Voucher rows carry the group and parent separately for the debit side (the Led2 columns)
        ' and for the credit side, each matched by the ledger named in that position. A voucher
        ' with this ledger on both sides gets both pairs updated.
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSingGroupLed2 = @Value where LedSinDebitLedger = @OldName"
        cmd.Parameters.AddWithValue("@Value", AccountGroupCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSingUnderLed2 = @Value where LedSinDebitLedger = @OldName"
        cmd.Parameters.AddWithValue("@Value", GrupUnderTextBox.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSinGroup = @Value where LedSinCreditLedger = @OldName"
        cmd.Parameters.AddWithValue("@Value", AccountGroupCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSinUnder = @Value where LedSinCreditLedger = @OldName"
        cmd.Parameters.AddWithValue("@Value", GrupUnderTextBox.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' LedAccountSpecific is a fixed literal chosen from the group: Cash or Bank gives
        ' CashOrBank and every other group gives Normal, so only @OldName is bound here.
        If AccountGroupCmb.Text = "Cash" Or AccountGroupCmb.Text = "Bank" Then
            cmd.CommandText = "Update LedgerHeadTbl SET LedAccountSpecific = 'CashOrBank' where LedName = @OldName"
        Else
            cmd.CommandText = "Update LedgerHeadTbl SET LedAccountSpecific = 'Normal' where LedName = @OldName"
        End If
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()


        'NEW UPDATE QUERY AREA
        '######################################################################################################################################################################################################################################################
        '######################################################################################################################################################################################################################################################

        'cash
        'TO TRANSACTIONSINGLETBL (CASH)
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Renames start here, and each statement replaces the old name with LedNameTxt in one
        ' referencing column. The three payment-mode columns of TransactionSingleTBL are updated
        ' independently, so a row is renamed in whichever of them holds the old name.
        cmd.CommandText = "Update TransactionSingleTBL SET MSMOPCashAccount = @NewName where MSMOPCashAccount = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO TRANSACTIONSINGLETBL (Bank)
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update TransactionSingleTBL SET MSMOPBankAccount = @NewName where MSMOPBankAccount = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO TRANSACTIONSINGLETBL (Credit)
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update TransactionSingleTBL SET MSMOPCreditAccount = @NewName where MSMOPCreditAccount = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO LEDGERHEADTBL MOP Display Enable/Disable

        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' DisplayMOP is written before the LedgerHeadTbl rename because this statement still
        ' matches on the old LedName.
        cmd.CommandText = "Update LedgerHeadTbl SET DisplayMOP = @Value where LedName = @OldName"
        cmd.Parameters.AddWithValue("@Value", MOPDisplayCmb.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'Above All
        'TO LEDGERHEAD
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The ledger's own row is renamed here, so every LedgerHeadTbl update keyed on @OldName
        ' must come before this statement. When the name is unchanged, new and old are equal and
        ' each rename leaves the data as it was.
        cmd.CommandText = "Update LedgerHeadTbl SET LedName = @NewName where LedName = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO YEARENDBALANCETBL
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Balances, transactions and budgets refer to the ledger by its name text, so each column
        ' that holds the name is renamed by a statement of its own.
        cmd.CommandText = "Update YearEndBalanceTBL SET Ledger = @NewName where Ledger = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO TRANSACTIONS
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update TransactionsTBL SET MParty = @NewName where MParty = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO TRANSACTIONSINGLETBL
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update TransactionSingleTBL SET MSParyt = @NewName where MSParyt = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO LEDGERMAINTBL
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @NewName where LedLedgerName = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerMainTBL SET Ledger2 = @NewName where Ledger2 = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'TO VOUCHER
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The debit and credit ledger names in LedgerVoucherTBL are renamed only after the group
        ' updates above, which matched on these same columns.
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSinDebitLedger = @NewName where LedSinDebitLedger = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update LedgerVoucherTBL SET LedSinCreditLedger = @NewName where LedSinCreditLedger = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        'Budget Assign
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update BudgetAssign SET BudgetAssiLedger = @NewName where BudgetAssiLedger = @OldName"
        cmd.Parameters.AddWithValue("@NewName", LedNameTxt.Text)
        cmd.Parameters.AddWithValue("@OldName", LedgerNameTxtMain.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        '######################################################################################################################################################################################################################################################
        '######################################################################################################################################################################################################################################################

        Me.Cursor = Cursors.Default
        saveclose.Enabled = True

        ' Open voucher and journal forms reload their LedgerHeadTbl so their ledger lists show the
        ' new name. Each form is checked on its own, so several can be refreshed by one save.
        If RecPayFrm.Visible = True Or Journalfrm3.Visible = True Or JournalAdvFrm.Visible = True Then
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
        End If

        ' Only one list owner is refreshed here: LedgerHead takes precedence over ChartOfAccounts,
        ' and only LedgerHead gets its Timer1 enabled. The form closes in every branch.
        If LedgerHead.Visible = True Then
            LedgerHead.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            LedgerHead.LedgerHeadTblTableAdapter.Fill(LedgerHead.DordaFenDBDataSet.LedgerHeadTbl)
            LedgerHead.Timer1.Enabled = True
            Me.Close()
        ElseIf ChartOfAccounts.Visible = True Then
            ChartOfAccounts.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ChartOfAccounts.LedgerHeadTblTableAdapter.Fill(ChartOfAccounts.DordaFenDBDataSet.LedgerHeadTbl)
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control as Tab would; marking the key handled stops the Enter
    ''' from reaching the control.
    ''' </summary>
    Private Sub NewLedgerFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub LedIdTxt_TextChanged(sender As Object, e As EventArgs) Handles LedIdTxt.TextChanged

        ' Characters that would break the quoted filter expression below or act as wildcards in it
        ' are stripped as the user types, e.g. typing 50% leaves 50. Each assignment that removes
        ' something raises this handler again, and the nested run finds nothing more to strip.
        LedIdTxt.Text = LedIdTxt.Text.Replace("""", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("'", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("!", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("%", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("*", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("`", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("&", "")

        ' An empty box leaves the last filter in place. Otherwise the grid switches to its second
        ' column and shows rows whose LedgID contains the typed text anywhere.
        If LedIdTxt.Text <> "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = False
            LedgerHeadTblDataGridView.Columns(1).Visible = True
            LedgerHeadTblBindingSource.Filter = "LedgID Like '%" & EscapeLikeValue(LedIdTxt.Text) & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Wraps each square bracket in brackets so the filter's LIKE treats it literally, e.g. A[1]
    ''' becomes A[[]1[]]. Other characters pass through unchanged, because quotes and wildcards are
    ''' removed by the TextChanged handlers before this is called.
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "["c Or c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Each time the ID box gains focus it is overwritten with the current name, and when that
    ''' changes the text, LedIdTxt_TextChanged runs and refilters by ID.
    ''' </summary>
    Private Sub LedIdTxt_GotFocus(sender As Object, e As EventArgs) Handles LedIdTxt.GotFocus
        LedIdTxt.Text = LedNameTxt.Text
    End Sub

    ''' <summary>
    ''' Checks the value read during load on the first tick and then turns itself off, so the check
    ''' runs once. Only the exact text Block closes the form, after the denial message is shown.
    ''' </summary>
    Private Sub permissiontimer_Tick(sender As Object, e As EventArgs) Handles permissiontimer.Tick
        If pernewtxt.Text = "Block" Then
            permissiontimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        permissiontimer.Enabled = False
    End Sub

    Private Sub LedNameTxt_TextChanged(sender As Object, e As EventArgs) Handles LedNameTxt.TextChanged
        ' Uses the same stripping and filtering as the ID box, but matches against LedName and
        ' shows the first grid column instead of the second.
        LedNameTxt.Text = LedNameTxt.Text.Replace("""", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("'", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("!", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("%", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("*", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("`", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("&", "")

        If LedNameTxt.Text <> "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = True
            LedgerHeadTblDataGridView.Columns(1).Visible = False
            LedgerHeadTblBindingSource.Filter = "LedName Like '%" & EscapeLikeValue(LedNameTxt.Text) & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Opens the selector window above other windows without closing this form.
    ''' </summary>
    Private Sub COABtn_Click(sender As Object, e As EventArgs) Handles COABtn.Click
        ChatOfAccountsSelector.Show()
        ChatOfAccountsSelector.TopMost = True


    End Sub

End Class
