' Lists the ledger heads in LedgerHeadTbl, narrows them to the category held in MoveLbl and the
' user's search text, and passes the chosen ledger name back to whichever calling form is visible.
' On load it fills the table adapter through the connection string in Form1.DTConText and reads
' the current user's view and delete permissions for that category from UsrPrmiss into
' ViewPermissoin and DeleteTxt. permissiontimer and DeleteBtn_Click then act on those two values.
' When Timer1 ticks, it restores the last search mode from a one-line file next to the executable
' and applies the category filter, and Button1 writes the mode back to that file. Each database
' step opens its own connection field, reads one value and closes it again.
Imports System.Data.SqlClient

Public Class LedgerHead
    ''' <summary>
    ''' Each connection and command pair serves one query: con and cmd serve the balance lookup in
    ''' Button2_Click. Each command is replaced by CreateCommand before use, so the New SqlCommand
    ''' created here is not the one that runs.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' con2 and cmd2 run the transaction reference check in DeleteBtn_Click.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ''' <summary>
    ''' con3 to con6 serve DeleteBtn_Click in order: the journal check, the budget check, the
    ''' project check and then the delete itself.
    ''' </summary>
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Dim con4 As New SqlConnection
    Dim cmd4 As New SqlCommand
    Dim con5 As New SqlConnection
    Dim cmd5 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    ''' <summary>
    ''' con20 reads the view permission during load.
    ''' </summary>
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand

    ''' <summary>
    ''' con23 reads the delete permission during load.
    ''' </summary>
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand

    ''' <summary>
    ''' con21 reads the Statement Of Accounts view permission in StandardStatBttn_Click.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, so MoveLbl works as a title bar for
    ''' dragging the form.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove

        ' Worked example: the form's Left is 100 and the cursor is at X 130 when pressed, so
        ' mousex is 30. When the cursor reaches X 180, Left becomes 150, which keeps the grabbed
        ' point under the cursor.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If

    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        ' The offset uses screen coordinates from Cursor.Position, the same source MouseMove uses,
        ' so the two stay consistent.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub
    Private Sub LedgerHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string must be set before Fill, so that the adapter queries the database
        ' named at run time.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)


        ' MoveLbl takes the category from MdiMainFrm.VCTemp. The same text is the PVoucher key for
        ' the permission lookups and the selector for every filter and button branch below.
        MoveLbl.Text = MdiMainFrm.VCTemp.Text
        '*********************************************************************************START PREVILEGE SETTING
        'View
        con20.ConnectionString = Form1.DTConText.Text
        ' Closing the connection first if it is open means a repeated load does not fail on an
        ' already open connection.
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()

        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.Parameters.AddWithValue("@PVoucher", MoveLbl.Text)
        cmd20.ExecuteNonQuery()
        Dim dr20 As SqlDataReader = cmd20.ExecuteReader
        ' If no UsrPrmiss row matches the user and category, ViewPermissoin keeps its earlier
        ' text, so permissiontimer blocks only when a row actually says "Block".
        If dr20.Read Then
            Me.ViewPermissoin.Text = dr20(0).ToString
        End If
        con20.Close()

        'DELETE
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()

        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.Parameters.AddWithValue("@PVoucher", MoveLbl.Text)
        cmd23.ExecuteNonQuery()
        Dim dr23 As SqlDataReader = cmd23.ExecuteReader
        ' Likewise, DeleteTxt stays unchanged when no row matches, and DeleteBtn_Click refuses
        ' only on the exact value "Block".
        If dr23.Read Then
            Me.DeleteTxt.Text = dr23(0).ToString
        End If
        con23.Close()

        '*********************************************************************************END PREVILEGE SETTING
    End Sub

    Private Sub LedgerHead_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' RectangleShape2 is resized to cover the whole form each time the form is activated, so
        ' it follows any change in the form's size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Stores the chosen search mode as the only line of a text file in the application folder,
        ' then re-enables the waiting buttons on StandardStatement or BillWisePrintForm and closes
        ' this form.
        Dim MyFolder As String  'variable discleared
        MyFolder = My.Application.Info.DirectoryPath
        Dim SourceF As String
        SourceF = MyFolder & "\" & "LSTLedSearch.dll"
        'Writing code 
        Dim sourceFile As String
        sourceFile = SourceF
        If System.IO.File.Exists(sourceFile) = True Then
            System.IO.File.Delete(sourceFile)
        End If

        Dim FILE_NAME As String = SourceF
        ' The writer opens in append mode, but the file was just deleted, so after this write the
        ' file holds exactly one line.
        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME, True)

        objWriter.WriteLine(ItemSearchModeComboBox.Text)

        objWriter.Close()
        ' A button is re-enabled only on a caller form that is currently open.
        If StandardStatement.Visible = True Then
            StandardStatement.Button4.Enabled = True
        End If
        If BillWisePrintForm.Visible = True Then
            BillWisePrintForm.Button3.Enabled = True
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid filter on every keystroke as a LIKE '%text%' match on LedName or LedgID,
    ''' depending on the search mode. "Ledgers" searches every type, and every other category adds a
    ''' LedLedgerType condition.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If MoveLbl.Text = "Ledgers" Then
            ' If assigning the Filter throws, control jumps to L0 and the previous filter stays in
            ' effect.
            On Error GoTo L0
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                LedgerHeadTblBindingSource.Filter = ("LedName Like '%" & SearchText2.Text & "%'")
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerHeadTblBindingSource.Filter = ("LedgID Like '%" & SearchText2.Text & "%'")
            End If
L0:
        End If

        ' The category label does not always equal the stored type: "Incomes" maps to 'Income' and
        ' "Capital" to 'Capital Account'. Worked example: "Incomes", "Search By ID" and text 12
        ' give LedLedgerType = 'Income'and LedgID Like '%12%'. A label or search mode not listed
        ' here leaves the filter unchanged.
        If MoveLbl.Text <> "Ledgers" Then
            ' This branch has its own error target, L1, so a failing filter here also keeps the
            ' earlier filter.
            On Error GoTo L1
            If MoveLbl.Text = "Expenses" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Expenses'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Expenses'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Incomes" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Income'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Income'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Cash Accounts" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Cash'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Cash'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Bank Accounts" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Bank'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Bank'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Employees" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Employee'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Employee'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Capital" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Capital Account'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Capital Account'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Fixed Asset" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Fixed Assets'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Fixed Assets'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Loan Receivables" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Receivables'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Receivables'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
            If MoveLbl.Text = "Loan Payables" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Payables'and LedName Like '%" & SearchText2.Text & "%'")
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Payables'and LedgID Like '%" & SearchText2.Text & "%'")
                End If
            End If
L1:
        End If

    End Sub

    Private Sub LedDescriptionLabel1_Click(sender As Object, e As EventArgs) Handles LedDescriptionLabel1.Click

    End Sub

    ''' <summary>
    ''' Runs once per enabling: it restores the search mode from the file Button1 writes, applies
    ''' the plain category filter, focuses the search box and then disables itself. Load does not
    ''' start it; DeleteBtn_Click re-enables it after a delete.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' If the file is missing or cannot be read, the error jumps to L0, so the default mode and
        ' the category filter are still applied.
        On Error GoTo L0

        Dim MyFolder As String  'variable discleared
        MyFolder = My.Application.Info.DirectoryPath
        Dim SourceF As String
        SourceF = MyFolder & "\" & "LSTLedSearch.dll"

        'reading code
        Dim sFile As String

        Dim objReader As New System.IO.StreamReader(SourceF)

        sFile = objReader.ReadLine()

        ' ReadLine returns Nothing on an empty file, and VB string comparison treats Nothing as
        ' equal to "", so an empty file and a blank line both leave the combo box unchanged.
        Select Case sFile
            Case ""
            Case Else
                ItemSearchModeComboBox.Text = sFile

        End Select

        objReader.Close()   'close the list file
L0:
        ' When neither the file nor the designer supplied a mode, name search is the default.
        If ItemSearchModeComboBox.Text = "" Then
            ItemSearchModeComboBox.Text = "Search By Name"
        End If
        ' For "Ledgers" the filter keeps every row whose type is not the literal 'FilterAll',
        ' which in effect drops any text filter left over from typing.
        If MoveLbl.Text = "Ledgers" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType <> 'FilterAll'")
        End If
        If MoveLbl.Text = "Expenses" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Expenses'")
        End If
        If MoveLbl.Text = "Incomes" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Income'")
        End If
        If MoveLbl.Text = "Cash Accounts" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Cash'")
        End If
        If MoveLbl.Text = "Bank Accounts" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Bank'")
        End If
        If MoveLbl.Text = "Employees" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Employee'")
        End If
        If MoveLbl.Text = "Capital" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Capital Account'")
        End If
        If MoveLbl.Text = "Fixed Asset" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Fixed Assets'")
        End If
        If MoveLbl.Text = "Loan Receivables" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Receivables'")
        End If
        If MoveLbl.Text = "Loan Payables" Then
            LedgerHeadTblBindingSource.Filter = ("LedLedgerType = 'Loan Payables'")
        End If


        SearchText2.Focus()             ' set the cursor to SearchText textbox
        ' Disabling the timer here stops later ticks from overwriting the search filter the user
        ' builds in SearchText2_TextChanged.
        Timer1.Enabled = False          'close the timer

    End Sub

    ''' <summary>
    ''' Acts only in the Employees category. It sets VCTemp so that NewLedgerFrm sees that category
    ''' and presets its TextBox1 to "EXPENSES". In any other category the button does nothing.
    ''' </summary>
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        If MoveLbl.Text = "Employees" Then
            MdiMainFrm.VCTemp.Text = "Employees"
            NewLedgerFrm.Show()
            NewLedgerFrm.TopMost = True
            NewLedgerFrm.TextBox1.Text = "EXPENSES"
        End If

    End Sub

    Private Sub LedgerHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellEnter

    End Sub

    ''' <summary>
    ''' Formats Balance with the pattern in MdiMainFrm.ComDesimalPlsTextBox, placed inside a
    ''' composite format item. Worked example: with "N2", the value 1234.5 becomes "1,234.50", and
    ''' stripping commas then gives "1234.50".
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        Dim n
        ' A Balance that is not numeric, or a pattern that is not valid, jumps to L0 and leaves
        ' Balance as it was.
        On Error GoTo L0
        n = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        If Balance.Text <> "" Then
            Balance.Text = String.Format(n, CDbl(Balance.Text))
            ' Only commas are removed, so a group separator from a culture that does not use
            ' commas would remain.
            Balance.Text = Balance.Text.Replace(",", String.Empty)
        End If
L0:
    End Sub

    ''' <summary>
    ''' Sends the selected ledger's name, ID, description, type and mode of payment to
    ''' EditLedgerFrm. A fixed set of built-in ledger names cannot be edited.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The built-in names are matched exactly against column 0. This list is shorter than the
        ' delete guard, so Cash, Bank, Customer, Supplier and similar ledgers can still be edited.
        If LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Purchase" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Purchase Return" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Sales" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Sales Return" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Discount" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Round Off" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Opening" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "DUTY AND TAXES" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "PROFIT AND LOSS ACCOUNT" Then
            MsgForm.MsgLabel.Text = "Can't Edit Default Ledgers"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' In the Employees category, VCTemp is set and the edit form is shown before its
            ' fields are filled. Every other path shows it once the fields are set.
            If MoveLbl.Text = "Employees" Then
                MdiMainFrm.VCTemp.Text = "Employees"
                EditLedgerFrm.Show()
                EditLedgerFrm.TopMost = True
            End If
            EditLedgerFrm.LedgerNameTxtMain.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditLedgerFrm.LedNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditLedgerFrm.LedIdTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            EditLedgerFrm.DescriptionTxt.Text = LedDescriptionLabel1.Text
            EditLedgerFrm.tempgrouptxt.Text = LedLedgerTypeLabel1.Text

            ' Column 5 supplies the mode of payment only for Cash and Bank ledgers; every other
            ' type gets "Disable".
            If LedLedgerTypeLabel1.Text = "Cash" Or LedLedgerTypeLabel1.Text = "Bank" Then
                EditLedgerFrm.MOPDisplayCmb.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            Else
                EditLedgerFrm.MOPDisplayCmb.Text = "Disable"
            End If
            EditLedgerFrm.Show()
            EditLedgerFrm.TopMost = True
        End If

    End Sub

    ''' <summary>
    ''' Computes the selected ledger's balance for the current branch as the sum of LedDr minus the
    ''' sum of LedCr in LedgerMainTBL, then formats it. Worked example: debits of 500 and credits of
    ''' 200 show 300.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim LedgerDr As String
        Dim LedgerCr As String
        Cursor = Cursors.WaitCursor

        ' The connection string is Form1's string with Persist Security Info appended.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
        ' The branch comes from MdiMainFrm.branchlbl, so the balance covers only that branch's
        ' entries for the ledger.
        cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        ' Appending "" makes the ledger-name parameter a String, whatever type the cell value has.
        cmd.Parameters.AddWithValue("@LedLedgerName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
        cmd.ExecuteNonQuery()

        Dim dr As SqlDataReader = cmd.ExecuteReader
        If dr.Read() Then
            ' SUM over no rows returns NULL, and its ToString is an empty string, which Val below
            ' turns into 0.
            LedgerDr = dr(0).ToString

        End If

        con.Close()

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @LedBranch and LedLedgerName = @LedLedgerName"
        cmd.Parameters.AddWithValue("@LedBranch", MdiMainFrm.branchlbl.Text)
        cmd.Parameters.AddWithValue("@LedLedgerName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
        cmd.ExecuteNonQuery()

        Dim dr2 As SqlDataReader = cmd.ExecuteReader
        If dr2.Read() Then
            LedgerCr = dr2(0).ToString

        End If
        con.Close()


        ' Val reads only the leading numeric part of each total, so empty totals count as 0 and a
        ' ledger with no entries shows 0.
        Balance.Text = Val(LedgerDr) - Val(LedgerCr)
        ' The formatting handler is called directly so the new balance gets the company's decimal
        ' places.
        DecimalPlaceBtn_Click(sender, e)
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Deletes the selected ledger only after several checks pass, in this order: it is not a
    ''' built-in name, no transaction voucher is open, the user may delete, and nothing in
    ''' transactions, journals, budgets or projects refers to the name. Any failed check shows a
    ''' message and jumps to L0.
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        If LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Cash" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Bank" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Purchase" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Purchase Return" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Sales" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Sales Return" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Discount" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Round Off" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Opening" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Employee" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Customer" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Supplier" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Other Expenses" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "Other Incomes" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "DUTY AND TAXES" Or LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value = "PROFIT AND LOSS ACCOUNT" Then
            MsgForm.MsgLabel.Text = "Can't Deete Default Ledger"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' MainTransaction2 must be closed before any delete is allowed.
            If MainTransaction2.Visible = True Then
                MsgForm.MsgLabel.Text = "Please Close Transaction Voucher Before Delete."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0


            End If
            ' Only the exact permission text "Block" refuses the delete.
            If DeleteTxt.Text = "Block" Then
                MsgForm.MsgLabel.Text = "User permission denied."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0
            End If

            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select MSParyt FROM TransactionSingleTBL WHERE MSParyt = @LedName"
            cmd2.Parameters.AddWithValue("@LedName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
            cmd2.ExecuteNonQuery()

            ' TraHead stays Nothing when no row matches, and VB treats Nothing as equal to "", so
            ' a ledger with no transactions passes this check.
            Dim TraHead As String
            Dim dr2 As SqlDataReader = cmd2.ExecuteReader
            If dr2.Read Then
                TraHead = dr2(0).ToString
            End If

            con2.Close()
            If TraHead <> "" Then

                MsgForm.MsgLabel.Text = "Cant Delete, This Ledger connected with Transactions."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0
            End If

            'Delete ledgers in  Journals
            con3.ConnectionString = Form1.DTConText.Text
            If con3.State = ConnectionState.Open Then
                con3.Close()
            End If
            con3.Open()
            cmd3 = con3.CreateCommand
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "Select LedLedgerName FROM LedgerMainTBL WHERE LedLedgerName = @LedName"
            cmd3.Parameters.AddWithValue("@LedName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
            cmd3.ExecuteNonQuery()

            Dim JouRes As String
            Dim dr3 As SqlDataReader = cmd3.ExecuteReader
            If dr3.Read Then
                JouRes = dr3(0).ToString
            End If

            con3.Close()
            If JouRes <> "" Then

                MsgForm.MsgLabel.Text = "Cant Delete, This Ledger connected with Journals."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0
            End If


            ' Budget check: a BudgetAssign row naming the ledger stops the delete.
            con4.ConnectionString = Form1.DTConText.Text
            If con4.State = ConnectionState.Open Then
                con4.Close()
            End If
            con4.Open()
            cmd4 = con4.CreateCommand
            cmd4.CommandType = CommandType.Text
            cmd4.CommandText = "Select BudgetAssiLedger FROM BudgetAssign WHERE BudgetAssiLedger = @LedName"
            cmd4.Parameters.AddWithValue("@LedName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
            cmd4.ExecuteNonQuery()

            Dim BudgertRes As String
            Dim dr4 As SqlDataReader = cmd4.ExecuteReader
            If dr4.Read Then
                BudgertRes = dr4(0).ToString
            End If

            con4.Close()
            If BudgertRes <> "" Then

                MsgForm.MsgLabel.Text = "Cant Delete, This Ledger connected with Budgets."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0
            End If

            'Delete ledgers in ProjectHead
            con5.ConnectionString = Form1.DTConText.Text
            If con5.State = ConnectionState.Open Then
                con5.Close()
            End If
            con5.Open()
            cmd5 = con5.CreateCommand
            cmd5.CommandType = CommandType.Text
            ' A ledger used as a project's customer cannot be deleted.
            cmd5.CommandText = "Select ProjectCustomer FROM ProjectHead WHERE ProjectCustomer = @LedName"
            cmd5.Parameters.AddWithValue("@LedName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
            cmd5.ExecuteNonQuery()

            Dim PrjctRespon As String
            Dim dr5 As SqlDataReader = cmd5.ExecuteReader
            If dr5.Read Then
                PrjctRespon = dr5(0).ToString
            End If
            con5.Close()
            If PrjctRespon <> "" Then

                MsgForm.MsgLabel.Text = "Cant Delete, This Ledger connected with Projects."
                MsgForm.Show()
                MsgForm.TopMost = True
                GoTo L0
            End If

            'Ledger Delete Sentence
            con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If con6.State = ConnectionState.Open Then
                con6.Close()
            End If
            con6.Open()
            cmd6 = con6.CreateCommand
            cmd6.CommandType = CommandType.Text
            ' The delete matches on LedName, so every head row with that name is removed.
            cmd6.CommandText = "delete FROM LedgerHeadTbl where LedName = @LedName"
            cmd6.Parameters.AddWithValue("@LedName", LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
            cmd6.ExecuteNonQuery()
            con6.Close()

            ' Refilling drops the deleted row from the grid, and re-enabling Timer1 reapplies the
            ' category filter and returns focus to the search box on its next tick.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
            Timer1.Enabled = True
L0:
        End If
    End Sub

    ''' <summary>
    ''' Closes the form with a message when the view permission loaded at startup is "Block". Either
    ''' way, the timer turns itself off so it acts on one tick only.
    ''' </summary>
    Private Sub permissiontimer_Tick(sender As Object, e As EventArgs) Handles permissiontimer.Tick
        If ViewPermissoin.Text = "Block" Then
            permissiontimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        If permissiontimer.Enabled = True Then
            permissiontimer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the Statement of Accounts selector for the selected ledger. It first checks the user's
    ''' view permission for that report, and then the package in MdiMainFrm.PackageLBL.
    ''' </summary>
    Private Sub StandardStatBttn_Click(sender As Object, e As EventArgs) Handles StandardStatBttn.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The report name is fixed in the SQL text; only the user name is passed as a parameter.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Statement Of Accounts" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim View As String
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader
        If dr21.Read Then
            View = dr21(0).ToString
        End If
        con21.Close()
        ' View stays Nothing when the user has no permission row, which does not equal "Block", so
        ' access is allowed.
        If View = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0

        End If

        ' A "POS" package refuses the report and also closes this form.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()

            GoTo L0

        End If

        StatementOfAccSelectorFRm.Show()
        StatementOfAccSelectorFRm.LrdSrchTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        StatementOfAccSelectorFRm.TopMost = True

L0:
    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' The menu opens at the cursor's screen position, since MousePosition is given in screen
        ' coordinates.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub LedgerIDAutoGenerationSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgerIDAutoGenerationSettingsToolStripMenuItem.Click
        LedgerIDAutoGenFrm.Show()
        LedgerIDAutoGenFrm.TopMost = True

    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()

    End Sub

    ''' <summary>
    ''' Returns the selected ledger name to each caller form whose condition holds. Me.Close does
    ''' not end the method, so the later checks still run, and more than one visible caller can
    ''' receive the name.
    ''' </summary>
    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' projectselLBL says which project field is being filled, Supervisor or Assigned, on
        ' NewProject or EditProject.
        If projectselLBL.Text = "Supervisor" And NewProject.Visible = True Then
            If NewProject.SupervoicerTxt.Text = "" Then
                NewProject.SupervoicerTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            Else
                ' A field that is not empty gets the name appended after a comma: "A" followed by
                ' picking "B" gives "A, B".
                NewProject.SupervoicerTxt.Text = (NewProject.SupervoicerTxt.Text & ", ") + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            End If
        End If
        If projectselLBL.Text = "Assigned" And NewProject.Visible = True Then
            If NewProject.AssignedPersTxt.Text = "" Then
                NewProject.AssignedPersTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            Else
                NewProject.AssignedPersTxt.Text = (NewProject.AssignedPersTxt.Text & ", ") + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()

            End If
        End If

        If projectselLBL.Text = "Supervisor" And EditProject.Visible = True Then
            If EditProject.SupervoicerTxt.Text = "" Then
                EditProject.SupervoicerTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            Else
                EditProject.SupervoicerTxt.Text = (EditProject.SupervoicerTxt.Text & ", ") + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()

            End If
        End If
        If projectselLBL.Text = "Assigned" And EditProject.Visible = True Then
            If EditProject.AssignedPersTxt.Text = "" Then
                EditProject.AssignedPersTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            Else
                EditProject.AssignedPersTxt.Text = (EditProject.AssignedPersTxt.Text & ", ") + LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                Me.Close()

            End If
        End If
        ' The employee field on MainTransaction2 is filled only when this form was opened in the
        ' Employees category.
        If MainTransaction2.Visible = True And MoveLbl.Text = "Employees" Then
            MainTransaction2.EmployeeTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            Me.Close()
        End If
        ' Passes the name and its type to StandardStatement, closes this form, then starts that
        ' form's showtimer.
        If StandardStatement.Visible = True Then
            StandardStatement.AccountNameLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            StandardStatement.cashorbanktxt.Text = LedLedgerTypeLabel1.Text

            Me.Close()
            StandardStatement.showtimer.Enabled = True

        End If
        If BillWisePrintForm.Visible = True Then
            ' The bill-wise statement accepts only Customer or Supplier ledgers. Any other type
            ' shows a message and leaves this form open.
            If LedLedgerTypeLabel1.Text = "Customer" Or LedLedgerTypeLabel1.Text = "Supplier" Then
                BillWisePrintForm.PartyTXT.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                BillWisePrintForm.PartyGroupTxt.Text = LedLedgerTypeLabel1.Text
                BillWisePrintForm.ComboBox1.Text = "Non Settled Vouchers"
                Me.Close()
                BillWisePrintForm.showtimer.Enabled = True
            Else
                MsgForm.MsgLabel.Text = "Bill Wise Statement, Suppliers or Customers only"
                MsgForm.Show()
                MsgForm.TopMost = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens AttachDocFrm for the selected ledger, with "Ledgers" as the head and the ledger name
    ''' as the document number. It refuses until MdiMainFrm.PathTxt holds a document directory.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            AttachDocFrm.HeadTxt.Text = "Ledgers"
            AttachDocFrm.DocNameTxt.Text = ""
            AttachDocFrm.DocNoTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            AttachDocFrm.Show()
            AttachDocFrm.TopMost = True
        End If
    End Sub

    Private Sub LedgerHead_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' The Up and Down arrows move focus to the grid so the keys can browse rows.
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter behaves like OK. The key event arguments are passed along, and OkBtn_Click
            ' does not use them.
            OkBtn_Click(sender, e)
        End If

    End Sub
End Class
