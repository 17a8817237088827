' Edits an existing supplier or customer ledger in a borderless form. On load it fills the lookup
' tables and takes its mode from MdiMainFrm.VCTemp into MoveLbl. It then copies the selected
' party's values from PartyHead's grid row and detail labels into the edit controls, and reads the
' user's edit permission, which permissiontimer later enforces. While the user types, the name,
' ID, display name and mobile boxes filter a local grid of existing ledgers. Saving validates the
' input and checks for a clashing name, then runs a long series of UPDATE statements inside one
' TransactionScope, keyed on the original name held in PartyNameTxtMain, before refreshing
' PartyHead and closing.
Imports System.Data.SqlClient

Public Class EditPartyHead
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' con2 and cmd2 serve the duplicate-name lookup at the start of the save.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    ''' <summary>
    ''' con21 and cmd21 serve the permission lookup made on load in the two edit modes.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the borderless form by its title label. drag is True only between
    ''' MouseDown and MouseUp. mousex and mousey hold the cursor's offset from the form's top-left
    ''' corner at the moment the drag began.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' While dragging, the form is placed so that the cursor keeps the offset captured on
    ''' MouseDown. Example: with Left 100 and the cursor at X 130 the offset is 30, and moving the
    ''' cursor to X 200 sets Left to 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records where inside the form the label was grabbed, in screen coordinates, so the form does
    ''' not jump to put its corner under the cursor when the drag starts.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Ends the drag, and Refresh repaints the form at its final position.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' On each activation the rectangle shape is stretched from the origin to the form's full size.
    ''' It therefore frames the whole form even if the size changed since the last activation.
    ''' </summary>
    Private Sub NewPartyHead_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub NewPartyHead_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each table adapter is pointed at the connection string held in Form1.DTConText before
        ' its Fill, so the lookup lists come from the same database that the save later writes to.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)
        Me.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AreaPartyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.AreaPartyTBL)
        ' MoveLbl's text is the form's mode for the whole session. The branches below, the
        ' permission lookup and the save all compare it against the literal strings Suppliers,
        ' Customers, Edit Supplier and Edit Customer.
        MoveLbl.Text = MdiMainFrm.VCTemp.Text
        ' The tax category list is narrowed to INPUT categories for suppliers and OUTPUT
        ' categories for customers. Only the exact texts Suppliers and Customers apply a filter,
        ' so in the two edit modes the list keeps every category.
        If MoveLbl.Text = "Suppliers" Then
            TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'INPUT'"
        End If
        If MoveLbl.Text = "Customers" Then
            TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'OUTPUT'"
        End If
        ' Only states of the company's country are offered. The country text is placed inside the
        ' filter's quotes as it stands.
        StateListTBLBindingSource.Filter = "StateCountry ='" & MdiMainFrm.ComCountryTextBox.Text & "'"
        ' When PartyHead is open, its current grid row and bound labels are copied into the edit
        ' controls. LedNameTxt receives the name as the editable new name, while PartyNameTxtMain
        ' keeps the same name unchanged for the save to locate rows. Grid cells are read by
        ' position, so reordering PartyHead's columns changes which value lands in which box.
        If PartyHead.Visible = True Then
            If MoveLbl.Text = "Suppliers" Or MoveLbl.Text = "Edit Supplier" Then
                ' Cell 0 fills both name boxes, cell 1 the ID, 8 the display name, 2 the tax
                ' registration box, 3 the mobile box, 4 ComboBox1 and 10 the shelf rent box. The
                ' remaining boxes take their values from PartyHead's labels for the current
                ' record.
                PartyNameTxtMain.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedIdTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                DisplayNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                TaxRegNo.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                StateCodeTxt.Text = PartyHead.LedStateIDLabel1.Text
                MobNoTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
                EmailTxt.Text = PartyHead.LedEmailLabel1.Text
                AreaCmb.Text = PartyHead.LedAreaLabel1.Text
                ComboBox1.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value

                AddressTxt.Text = PartyHead.LedAddressLabel1.Text
                DescriptionTxt.Text = PartyHead.LedDescriptionLabel1.Text
                CreditLimitAmtTxt.Text = PartyHead.LedCreditLimitAmtLabel1.Text
                CreditLimitAmtAction.Text = PartyHead.LedCreditLimitAmtPermissionLabel1.Text
                CreditLimitDaysTxt.Text = PartyHead.LedCreditDaysLimitLabel1.Text
                CriditDaysAction.Text = PartyHead.LedCreditDaysPermissionLabel1.Text
                PriceListCmb.Text = PartyHead.LedDefaultPricelistLabel1.Text
                MOPCmb.Text = PartyHead.LedDefaultMOPLabel1.Text
                DiscPerTxt.Text = PartyHead.LedDefaultDiscPerLabel1.Text
                Fixlinetxt.Text = PartyHead.LedFixedLineLabel1.Text
                DefTaxCalcCmb.Text = PartyHead.LedDefTaxCalculationLabel1.Text
                LedStateComboBox.Text = PartyHead.LedStateLabel1.Text
                ShelfRentTXT.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
            End If
            ' The customer modes copy exactly the same cells and labels as the supplier modes.
            ' Only the mode text that selects the branch differs.
            If MoveLbl.Text = "Customers" Or MoveLbl.Text = "Edit Customer" Then
                PartyNameTxtMain.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedIdTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                DisplayNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                TaxRegNo.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                StateCodeTxt.Text = PartyHead.LedStateIDLabel1.Text
                MobNoTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
                EmailTxt.Text = PartyHead.LedEmailLabel1.Text
                AreaCmb.Text = PartyHead.LedAreaLabel1.Text
                ComboBox1.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value

                AddressTxt.Text = PartyHead.LedAddressLabel1.Text
                DescriptionTxt.Text = PartyHead.LedDescriptionLabel1.Text
                CreditLimitAmtTxt.Text = PartyHead.LedCreditLimitAmtLabel1.Text
                CreditLimitAmtAction.Text = PartyHead.LedCreditLimitAmtPermissionLabel1.Text
                CreditLimitDaysTxt.Text = PartyHead.LedCreditDaysLimitLabel1.Text
                CriditDaysAction.Text = PartyHead.LedCreditDaysPermissionLabel1.Text
                PriceListCmb.Text = PartyHead.LedDefaultPricelistLabel1.Text
                MOPCmb.Text = PartyHead.LedDefaultMOPLabel1.Text
                DiscPerTxt.Text = PartyHead.LedDefaultDiscPerLabel1.Text
                Fixlinetxt.Text = PartyHead.LedFixedLineLabel1.Text
                DefTaxCalcCmb.Text = PartyHead.LedDefTaxCalculationLabel1.Text
                LedStateComboBox.Text = PartyHead.LedStateLabel1.Text
                ShelfRentTXT.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
            End If
        End If
        ' When ChartOfAccounts is open the same copy runs, and it also reads from PartyHead's grid
        ' row and labels.
        If ChartOfAccounts.Visible = True Then
            If MoveLbl.Text = "Suppliers" Or MoveLbl.Text = "Edit Supplier" Then
                PartyNameTxtMain.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedIdTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                DisplayNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                TaxRegNo.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                StateCodeTxt.Text = PartyHead.LedStateIDLabel1.Text
                MobNoTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
                EmailTxt.Text = PartyHead.LedEmailLabel1.Text
                AreaCmb.Text = PartyHead.LedAreaLabel1.Text
                ComboBox1.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value

                AddressTxt.Text = PartyHead.LedAddressLabel1.Text
                DescriptionTxt.Text = PartyHead.LedDescriptionLabel1.Text
                CreditLimitAmtTxt.Text = PartyHead.LedCreditLimitAmtLabel1.Text
                CreditLimitAmtAction.Text = PartyHead.LedCreditLimitAmtPermissionLabel1.Text
                CreditLimitDaysTxt.Text = PartyHead.LedCreditDaysLimitLabel1.Text
                CriditDaysAction.Text = PartyHead.LedCreditDaysPermissionLabel1.Text
                PriceListCmb.Text = PartyHead.LedDefaultPricelistLabel1.Text
                MOPCmb.Text = PartyHead.LedDefaultMOPLabel1.Text
                DiscPerTxt.Text = PartyHead.LedDefaultDiscPerLabel1.Text
                Fixlinetxt.Text = PartyHead.LedFixedLineLabel1.Text
                DefTaxCalcCmb.Text = PartyHead.LedDefTaxCalculationLabel1.Text
                LedStateComboBox.Text = PartyHead.LedStateLabel1.Text
                ShelfRentTXT.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
            End If
            If MoveLbl.Text = "Customers" Or MoveLbl.Text = "Edit Customer" Then
                PartyNameTxtMain.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                LedIdTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                DisplayNameTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(8).Value
                TaxRegNo.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                StateCodeTxt.Text = PartyHead.LedStateIDLabel1.Text
                MobNoTxt.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
                EmailTxt.Text = PartyHead.LedEmailLabel1.Text
                AreaCmb.Text = PartyHead.LedAreaLabel1.Text
                ComboBox1.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value

                AddressTxt.Text = PartyHead.LedAddressLabel1.Text
                DescriptionTxt.Text = PartyHead.LedDescriptionLabel1.Text
                CreditLimitAmtTxt.Text = PartyHead.LedCreditLimitAmtLabel1.Text
                CreditLimitAmtAction.Text = PartyHead.LedCreditLimitAmtPermissionLabel1.Text
                CreditLimitDaysTxt.Text = PartyHead.LedCreditDaysLimitLabel1.Text
                CriditDaysAction.Text = PartyHead.LedCreditDaysPermissionLabel1.Text
                PriceListCmb.Text = PartyHead.LedDefaultPricelistLabel1.Text
                MOPCmb.Text = PartyHead.LedDefaultMOPLabel1.Text
                DiscPerTxt.Text = PartyHead.LedDefaultDiscPerLabel1.Text
                Fixlinetxt.Text = PartyHead.LedFixedLineLabel1.Text
                DefTaxCalcCmb.Text = PartyHead.LedDefTaxCalculationLabel1.Text
                LedStateComboBox.Text = PartyHead.LedStateLabel1.Text
                ShelfRentTXT.Text = PartyHead.LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
            End If
        End If
        ' The company's tax type decides whether Button11 and ComboBox1 can be used. Both are
        ' enabled under VAT and disabled under GST. For any other value they are left as the
        ' designer set them.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
            Button11.Enabled = True
            ComboBox1.Enabled = True
        End If
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            Button11.Enabled = False
            ComboBox1.Enabled = False
        End If
        ' In the edit modes, the PEdit value of the current user's permission row for the matching
        ' voucher is read into pernewtxt. If the user has no such row, pernewtxt keeps its
        ' previous text and permissiontimer finds nothing to block.
        If MoveLbl.Text() = "Edit Supplier" Then
            con21.ConnectionString = Form1.DTConText.Text
            If con21.State = ConnectionState.Open Then
                con21.Close()
            End If
            con21.Open()
            cmd21 = con21.CreateCommand
            cmd21.CommandType = CommandType.Text
            cmd21.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Suppliers'"
            cmd21.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
            cmd21.ExecuteNonQuery()
            Dim dr21 As SqlDataReader
            dr21 = cmd21.ExecuteReader
            ' Only the first matching row is read, and any further rows are ignored.
            If dr21.Read Then
                pernewtxt.Text = dr21(0).ToString
            End If
            con21.Close()
        End If
        ' This is the same lookup as the supplier one, with the voucher fixed to Customers.
        If MoveLbl.Text() = "Edit Customer" Then
            con21.ConnectionString = Form1.DTConText.Text
            If con21.State = ConnectionState.Open Then
                con21.Close()
            End If
            con21.Open()
            cmd21 = con21.CreateCommand
            cmd21.CommandType = CommandType.Text
            cmd21.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Customers'"
            cmd21.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
            cmd21.ExecuteNonQuery()
            Dim dr21 As SqlDataReader
            dr21 = cmd21.ExecuteReader
            If dr21.Read Then
                pernewtxt.Text = dr21(0).ToString
            End If
            con21.Close()
        End If
        ' The second ledger binding source is limited to ledgers of type Employee.
        LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'"
    End Sub

    ''' <summary>
    ''' Closes without saving. Escape, handled in the KeyDown handler, routes here too.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Removes double quotes, apostrophes, !, %, *, backticks and &amp; from the ID as it is typed,
    ''' which keeps the Like filter below free of quote and wildcard characters. The caret position
    ''' is saved first and moved left by the number of characters removed. Example: "ab'cd" with the
    ''' caret at 3, just after the quote, becomes "abcd". The length drops from 5 to 4, so the caret
    ''' goes to 3 - 1 = 2, right after b.
    ''' </summary>
    Private Sub LedIdTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedIdTxt.TextChanged
        Dim caret As Integer = LedIdTxt.SelectionStart
        Dim oldLen As Integer = LedIdTxt.Text.Length
        LedIdTxt.Text = LedIdTxt.Text.Replace("""", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("'", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("!", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("%", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("*", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("`", "")
        LedIdTxt.Text = LedIdTxt.Text.Replace("&", "")
        ' Math.Max clamps the result at 0. For example, a caret at 0 with one character removed
        ' would otherwise give -1.
        If LedIdTxt.Text.Length <> oldLen Then
            LedIdTxt.SelectionStart = Math.Max(0, caret - (oldLen - LedIdTxt.Text.Length))
        End If
        ' Typing in the ID box shows only the grid's second column and lists existing ledgers
        ' whose ID contains the text anywhere. Clearing the box leaves the last filter in place.
        If Not LedIdTxt.Text = "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = False
            LedgerHeadTblDataGridView.Columns(1).Visible = True
            LedgerHeadTblDataGridView.Columns(2).Visible = False
            LedgerHeadTblDataGridView.Columns(3).Visible = False
            ' Example: typing A01 gives the filter LedgID Like '%A01%'.
            LedgerHeadTblBindingSource.Filter = "LedgID Like '" & "%" & LedIdTxt.Text & "%" & "'"
        End If
    End Sub
    ''' <summary>
    ''' An empty ID is prefilled with the current name when the box gains focus. The prefill passes
    ''' through the same stripping and grid filtering as typed text.
    ''' </summary>
    Private Sub LedIdTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedIdTxt.GotFocus
        If LedIdTxt.Text = "" Then
            LedIdTxt.Text = LedNameTxt.Text
        End If
    End Sub
    ''' <summary>
    ''' Shows only the grid's third column while the display name is typed, and filters on it.
    ''' Example: the text Jo's*Shop gives the filter LedDisplayName Like '%Jo''s[*]Shop%'.
    ''' </summary>
    Private Sub DisplayNameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayNameTxt.TextChanged
        If Not DisplayNameTxt.Text = "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = False
            LedgerHeadTblDataGridView.Columns(1).Visible = False
            LedgerHeadTblDataGridView.Columns(2).Visible = True
            LedgerHeadTblDataGridView.Columns(3).Visible = False
            ' A display name may contain apostrophes, so each one is doubled to keep the filter
            ' string closed. Wildcard characters are wrapped in brackets so they match literally.
            LedgerHeadTblBindingSource.Filter = "LedDisplayName Like '" & "%" & DisplayNameTxt.Text.Replace("'", "''").Replace("*", "[*]").Replace("%", "[%]") & "%" & "'"
        End If
    End Sub
    ''' <summary>
    ''' An empty display name is prefilled with the ledger name when the box gains focus, which also
    ''' refilters the grid by display name.
    ''' </summary>
    Private Sub DisplayNameTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayNameTxt.GotFocus
        If DisplayNameTxt.Text = "" Then
            DisplayNameTxt.Text = LedNameTxt.Text
        End If
    End Sub
    ''' <summary>
    ''' Enter acts as Tab to step through the fields, except in the address and description boxes
    ''' where it keeps its normal role. Escape closes through Button4_Click and F6 saves through
    ''' saveclose_Click, the same handlers that the buttons use.
    ''' </summary>
    Private Sub NewPartyHead_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter And AddressTxt.Focused = False And DescriptionTxt.Focused = False Then
            Windows.Forms.SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.Escape Then
            Call Button4_Click(sender, e)
        End If
        If e.KeyCode = Keys.F6 Then
            Call saveclose_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens NewArea as a child of the main window so that an area can be added. The area list on
    ''' this form is filled only on load.
    ''' </summary>
    Private Sub AddBtn_Click(sender As System.Object, e As System.EventArgs) Handles AddBtn.Click
        NewArea.MdiParent = MdiMainFrm
        NewArea.Show()
    End Sub

    ''' <summary>
    ''' The save runs in this order: reject the reserved cash name, reject a name or ID with a
    ''' leading or trailing space, put Nill into empty optional boxes, and require name, ID and
    ''' display name. It then rejects a name already used by another ledger, runs every UPDATE
    ''' inside one transaction, refreshes PartyHead and closes. Each rejection shows a message and
    ''' returns before anything is written.
    ''' </summary>
    Private Sub saveclose_Click(sender As System.Object, e As System.EventArgs) Handles saveclose.Click
        Dim firstchar As String
        Dim firstchar2 As String
        Dim firstchar3 As String
        Dim firstchar4 As String
        ' Left and Right with length 1 take the first and last character of the name and of the
        ' ID. For an empty box both give an empty string, so blanks pass this test and are caught
        ' later by the required-field check.
        firstchar = LedNameTxt.Text
        firstchar = Microsoft.VisualBasic.Left(firstchar, 1)
        firstchar2 = LedNameTxt.Text
        firstchar2 = Microsoft.VisualBasic.Right(firstchar2, 1)
        firstchar3 = LedIdTxt.Text
        firstchar3 = Microsoft.VisualBasic.Left(firstchar3, 1)
        firstchar4 = LedIdTxt.Text
        firstchar4 = Microsoft.VisualBasic.Right(firstchar4, 1)
        Dim existrec As String
        ' The comparison is exact, so only the spellings CASH, cash and Cash are refused, in
        ' either the name or the ID.
        If LedNameTxt.Text = "CASH" Or LedIdTxt.Text = "CASH" Or LedNameTxt.Text = "cash" Or LedIdTxt.Text = "cash" Or LedNameTxt.Text = "Cash" Or LedIdTxt.Text = "Cash" Then
            MsgForm.MsgLabel.Text = "Cash Ledger Already Exist."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Example: a name of " Acme" gives firstchar " ", and an ID of "A01 " gives firstchar4 "
        ' ". Either one stops the save with the unwanted-spaces form.
        If firstchar = " " Or firstchar2 = " " Or firstchar3 = " " Or firstchar4 = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        ' Blank optional fields get the placeholder text Nill written into the boxes themselves,
        ' so the ledger and transaction tables receive that text instead of an empty string.
        ' Writing into MobNoTxt also fires its TextChanged handler, which refilters the grid.
        If TaxRegNo.Text = "" Then
            TaxRegNo.Text = "Nill"
        End If
        If LedStateComboBox.Text = "" Then
            LedStateComboBox.Text = "Nill"
        End If
        If StateCodeTxt.Text = "" Then
            StateCodeTxt.Text = "Nill"
        End If
        If MobNoTxt.Text = "" Then
            MobNoTxt.Text = "Nill"
        End If
        If AddressTxt.Text = "" Then
            AddressTxt.Text = "Nill"
        End If
        If MobNoTxt.Text = "" Then
            MobNoTxt.Text = "Nill"
        End If
        ' This check runs after the placeholders are filled, so only the name, ID and display name
        ' can still be empty here.
        If LedNameTxt.Text = "" Or LedIdTxt.Text = "" Or DisplayNameTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleately"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        ' Looks up a ledger whose name equals the new name. existrec receives a value only when
        ' such a row is found.
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select LedName FROM LedgerHeadTbl WHERE LedName = @name"
        cmd2.Parameters.AddWithValue("@name", LedNameTxt.Text)
        cmd2.ExecuteNonQuery()
        Dim dr2 As SqlDataReader
        dr2 = cmd2.ExecuteReader
        If dr2.Read Then
            existrec = dr2(0).ToString
        End If
        con2.Close()
        ' A match counts as a clash only if the new name differs from the original one, because
        ' keeping the original name finds the ledger itself. Example: editing Acme and leaving the
        ' name Acme passes. Renaming Acme to Beta when Beta already exists shows the message and
        ' saves nothing.
        If LedNameTxt.Text = existrec And Not LedNameTxt.Text = PartyNameTxtMain.Text Then
            MsgForm.MsgLabel.Text = "This Party Already Exist."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' The wait cursor and the disabled button cover the whole transaction, so a second
            ' click cannot start another save. Both are restored on success and in the Catch.
            Me.Cursor = Cursors.WaitCursor
            saveclose.Enabled = False

            Try
            Using scope As New System.Transactions.TransactionScope()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' Each statement here opens the connection, runs and closes it on its own, all inside
            ' one transaction scope. If one throws, the scope ends without Complete, the earlier
            ' updates are rolled back and the message is shown with the form ready to save again.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Every field of the ledger row is set here while the row still carries its old name.
            ' The rename of LedName itself comes only near the end. If that rename ran earlier,
            ' the later WHERE LedName = @party statements would match no row and those fields
            ' would silently stay unchanged.
            cmd.CommandText = "Update LedgerHeadTbl SET LedgID = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", LedIdTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDisplayName = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", DisplayNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDefaultSalesMan = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedTaxReg = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", TaxRegNo.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' The tax registration number is copied into both transaction tables for every entry
            ' of this party, so existing entries carry the new number too. TransactionSingleTBL
            ' names its party column MSParyt.
            cmd.CommandText = "Update TransactionSingleTBL SET MSTaxNo = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", TaxRegNo.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MTaxNo = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", TaxRegNo.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            ' Supplier mode stamps fixed classification values on every save, whatever they held
            ' before. These are the ledger type, its place under Liabilities with a Cr nature, the
            ' PAYABLES dashboard group and the LED_ title and group fields. The matching group
            ' values are also written to LedgerMainTBL and to both sides of LedgerVoucherTBL.
            If MoveLbl.Text() = "Edit Supplier" Then
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedLedgerType = 'Supplier' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedgerUnder = 'Liabilities' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedAct = 'Cr' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedDashboardDisplay = 'PAYABLES' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedGroup = 'Supplier' where LedLedgerName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedUnder = 'Liabilities' where LedLedgerName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' In LedgerVoucherTBL the party can appear on either side. Rows where it is the
                ' debit ledger get the LedSingGroupLed2 and LedSingUnderLed2 columns. Rows where
                ' it is the credit ledger get LedSinGroup and LedSinUnder.
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSingGroupLed2 = 'Supplier' where LedSinDebitLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSingUnderLed2 = 'Liabilities' where LedSinDebitLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSinGroup = 'Supplier' where LedSinCreditLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSinUnder = 'Liabilities' where LedSinCreditLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                ' con keeps the connection string assigned earlier, so these last statements
                ' reopen it without setting the string again.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_TITTLE = 'LIABILITIES' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_MAINGROUP = 'Current Liabilities' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_GROUP = 'Account Payables' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_SUBGROUP = 'Trade Payables' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

            End If
            ' Customer mode mirrors the supplier block with the asset-side values: Customer,
            ' Assets, Dr, RECEIVABLES, Current Assets, Account Receivables and Trade Receivables.
            If MoveLbl.Text() = "Edit Customer" Then
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedLedgerType = 'Customer' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedgerUnder = 'Assets' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedAct = 'Dr' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LedDashboardDisplay = 'RECEIVABLES' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedGroup = 'Customer' where LedLedgerName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerMainTBL SET LedUnder = 'Assets' where LedLedgerName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSingGroupLed2 = 'Customer' where LedSinDebitLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSingUnderLed2 = 'Assets' where LedSinDebitLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSinGroup = 'Customer' where LedSinCreditLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                con.ConnectionString = Form1.DTConText.Text
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerVoucherTBL SET LedSinUnder = 'Assets' where LedSinCreditLedger = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_TITTLE = 'ASSETS' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_MAINGROUP = 'Current Assets' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_GROUP = 'Account Receivables' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update LedgerHeadTbl SET LED_SUBGROUP = 'Trade Receivables' where LedName = @party"
                cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
                cmd.ExecuteNonQuery()
                con.Close()

            End If


            ' State, state code, area and tax category are each written to the ledger and then to
            ' TransactionsTBL and TransactionSingleTBL, where entries are matched by the original
            ' party name.
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedState = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", LedStateComboBox.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MPartyState = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", LedStateComboBox.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSPartyState = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", LedStateComboBox.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedStateID = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", StateCodeTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MPartyStateCode = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", StateCodeTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSPartyStateCode = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", StateCodeTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' The remaining contact, credit and default fields are stored only in LedgerHeadTbl.
            ' The address and mobile number are also copied to ProjectHead further down.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedMobNo = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", MobNoTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedEmail = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", EmailTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedArea = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", AreaCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MArea = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", AreaCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSArea = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", AreaCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' ComboBox1's text is written even when the box is disabled under GST. In that case
            ' the value loaded from PartyHead is written back unchanged.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET DefTAXCatShortNo = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MTAXCatShortNo = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSTAXCatShortNo = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedAddress = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", AddressTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDescription = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", DescriptionTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' The credit values are passed as the box text. If a target column is numeric and SQL
            ' Server cannot convert the text, the statement throws, and the scope rolls back
            ' everything written so far.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedCreditLimitAmt = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", CreditLimitAmtTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedCreditLimitAmtPermission = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", CreditLimitAmtAction.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedCreditDaysLimit = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", CreditLimitDaysTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedCreditDaysPermission = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", CriditDaysAction.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDefaultPricelist = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", PriceListCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDefaultMOP = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", MOPCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDefaultDiscPer = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", DiscPerTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()

            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedShelfRent = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", ShelfRentTXT.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedFixedLine = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", Fixlinetxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedDefTaxCalculation = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", DefTaxCalcCmb.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' Three mode-of-payment account columns in TransactionSingleTBL are renamed by value.
            ' Any entry that used the old name as its cash, bank or credit account now uses the
            ' new name. When the name is unchanged, these statements rewrite the same value.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSMOPCashAccount = @val where MSMOPCashAccount = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSMOPBankAccount = @val where MSMOPBankAccount = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSMOPCreditAccount = @val where MSMOPCreditAccount = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' The ledger row is renamed here, after all the field updates above have found it by
            ' its old name. The statements that follow rename the party in each listed column of
            ' the year-end, transaction, ledger, voucher, budget, project, item and rebate tables.
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerHeadTbl SET LedName = @val where LedName = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update YearEndBalanceTBL SET Ledger = @val where Ledger = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' The party columns of both transaction tables follow the rename, matching entries by
            ' the old name.
            cmd.CommandText = "Update TransactionsTBL SET MParty = @val where MParty = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSParyt = @val where MSParyt = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' LedgerMainTBL refers to the party in two columns, LedLedgerName and Ledger2, and
            ' each one is renamed separately.
            cmd.CommandText = "Update LedgerMainTBL SET LedLedgerName = @val where LedLedgerName = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerMainTBL SET Ledger2 = @val where Ledger2 = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Voucher rows are renamed on both the debit and the credit side.
            cmd.CommandText = "Update LedgerVoucherTBL SET LedSinDebitLedger = @val where LedSinDebitLedger = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update LedgerVoucherTBL SET LedSinCreditLedger = @val where LedSinCreditLedger = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update BudgetAssign SET BudgetAssiLedger = @val where BudgetAssiLedger = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' ProjectHead's address and mobile number are set before ProjectCustomer is renamed,
            ' because both statements find the project by the old customer name.
            cmd.CommandText = "Update ProjectHead SET ProjectCustomerAddress = @val where ProjectCustomer = @party"
            cmd.Parameters.AddWithValue("@val", AddressTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustomerMobile = @val where ProjectCustomer = @party"
            cmd.Parameters.AddWithValue("@val", MobNoTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustomer = @val where ProjectCustomer = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Items that name this party as their supplier follow the rename. This statement runs
            ' in both edit modes.
            cmd.CommandText = "Update ItemHeadTbl SET ItemSupplier = @val where ItemSupplier = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            con.ConnectionString = Form1.DTConText.Text
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionsTBL SET MRebateSupplier = @val where MRebateSupplier = @party"
            cmd.Parameters.AddWithValue("@val", LedNameTxt.Text)
            cmd.Parameters.AddWithValue("@party", PartyNameTxtMain.Text)
            cmd.ExecuteNonQuery()
            con.Close()
            ' Complete is reached only when every statement before it succeeded. Leaving the Using
            ' block then commits all of them together.
            scope.Complete()
            End Using
            Catch ex As Exception
                ' Any failure inside the scope lands here. The form stays open with the edited
                ' values so that the user can correct them and save again.
                Me.Cursor = Cursors.Default
                saveclose.Enabled = True
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Me.Cursor = Cursors.Default
            saveclose.Enabled = True

            ' If PartyHead is open, it is refilled from the database so its grid shows the saved
            ' values, and its filter is reset to the party type just edited.
            If PartyHead.Visible = True Then
                PartyHead.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                PartyHead.LedgerHeadTblTableAdapter.Fill(PartyHead.DordaFenDBDataSet.LedgerHeadTbl)
                If MoveLbl.Text() = "Edit Customer" Then
                    PartyHead.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
                End If
                If MoveLbl.Text() = "Edit Supplier" Then
                    PartyHead.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
                End If
            End If
            ' The form closes only after a successful save. The clash branch above leaves it open.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enforces the permission read on load. A PEdit value of exactly Block shows a denial message
    ''' and closes the form. The timer disables itself on its first tick in every case, so the check
    ''' runs once.
    ''' </summary>
    Private Sub permissiontimer_Tick(sender As System.Object, e As System.EventArgs) Handles permissiontimer.Tick
        If pernewtxt.Text = "Block" Then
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
    ''' Uses the same stripping and caret handling as the ID box. The cleaned name is what the save
    ''' checks for clashes and writes into every table, so typing Acme's stores Acmes.
    ''' </summary>
    Private Sub LedNameTxt_TextChanged(sender As System.Object, e As System.EventArgs) Handles LedNameTxt.TextChanged
        Dim caret As Integer = LedNameTxt.SelectionStart
        Dim oldLen As Integer = LedNameTxt.Text.Length
        LedNameTxt.Text = LedNameTxt.Text.Replace("""", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("'", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("!", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("%", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("*", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("`", "")
        LedNameTxt.Text = LedNameTxt.Text.Replace("&", "")
        If LedNameTxt.Text.Length <> oldLen Then
            LedNameTxt.SelectionStart = Math.Max(0, caret - (oldLen - LedNameTxt.Text.Length))
        End If
        ' Shows only the name column and lists ledgers whose name contains the typed text, so the
        ' user can see whether the new name is already taken.
        If Not LedNameTxt.Text = "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = True
            LedgerHeadTblDataGridView.Columns(1).Visible = False
            LedgerHeadTblDataGridView.Columns(2).Visible = False
            LedgerHeadTblDataGridView.Columns(3).Visible = False
            ' Example: typing Ac gives the filter LedName Like '%Ac%'.
            LedgerHeadTblBindingSource.Filter = "LedName Like '" & "%" & LedNameTxt.Text & "%" & "'"
        End If
    End Sub
    ''' <summary>
    ''' Shows only the mobile column and filters on the number. Apostrophes are doubled so the
    ''' filter string stays closed. A typed % or * is passed into the Like pattern as it is.
    ''' </summary>
    Private Sub MobNoTxt_TextChanged(sender As System.Object, e As System.EventArgs) Handles MobNoTxt.TextChanged
        If Not MobNoTxt.Text = "" Then
            LedgerHeadTblDataGridView.Columns(0).Visible = False
            LedgerHeadTblDataGridView.Columns(1).Visible = False
            LedgerHeadTblDataGridView.Columns(2).Visible = False
            LedgerHeadTblDataGridView.Columns(3).Visible = True
            LedgerHeadTblBindingSource.Filter = "LedMobNo Like '" & "%" & MobNoTxt.Text.Replace("'", "''") & "%" & "'"
        End If
    End Sub


End Class
