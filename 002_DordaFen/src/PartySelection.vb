' Lets the user pick a customer or supplier ledger from a filtered grid and passes its details to
' whichever open form asked for it. On load the table adapter is filled with ledgers of the type
' held in MoveLbl, and MainTransaction2.Button4 stays disabled until this form closes. Typing in
' SearchText2 rebuilds the binding source filter from the chosen search mode, and Timer1 restores
' the last mode from a one-line text file in the application folder and seeds the search text from
' MainTransaction2.PartyMain. OkBtn_Click works out the party balance from LedgerMainTBL, copies
' grid cells into MainTransaction2 or a project form depending on which forms are visible, then
' saves the search mode back to that file, as Button1_Click does.
Imports System.Data.SqlClient
Imports System.IO
Namespace Global.DordaFen
Public Class PartySelection
    ''' <summary>
    ''' Shared by OkBtn_Click for both balance queries; its connection string is reset and it is
    ''' reopened before each query.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Private Sub PartyHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must be set before the fill below so the adapter reads the same database as the rest of
        ' the application.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' The label text is the ledger type parameter of the adapter's fill query, so only ledgers
        ' of that type are loaded.
        LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, MoveLbl.Text)


        ' Re-enabled by PartySelection_Closed, so the button is unavailable only while this form
        ' is open.
        MainTransaction2.Button4.Enabled = False

    End Sub

    ''' <summary>
    ''' Validate commits pending control edits, EndEdit pushes the current row into the dataset, and
    ''' only then does UpdateAll write every changed table.
    ''' </summary>
    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        Try
            ' Escape special characters in search text
            Dim searchCriteria As String = SearchText2.Text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")

            ' With the escaping above, O'Brien becomes O''Brien and 50% becomes 50[%], so a quote
            ' cannot end the literal and the percent sign matches itself instead of acting as a
            ' wildcard.
            Dim searchColumn As String = ""
            ' Both stay empty unless the label and the combo text match one of the exact strings
            ' below; an empty value makes the code remove the filter instead of applying one.
            Dim ledgerType As String = ""

            ' Set ledger type based on mode
            If MoveLbl.Text = "Customer" Then
                ledgerType = "Customer"
            ElseIf MoveLbl.Text = "Supplier" Then
                ledgerType = "Supplier"
            End If

            ' Set search column based on selected mode

            Select Case ItemSearchModeComboBox.Text
                ' Worked case: mode "Search By Mob", label "Customer", text 98 gives the filter
                ' LedLedgerType = 'Customer' AND LedMobNo LIKE '%98%'.
                Case "Search By Name"
                    searchColumn = "LedName"
                Case "Search By ID"
                    searchColumn = "LedgID"
                Case "Search By Mob"
                    searchColumn = "LedMobNo"

                Case "Search By Address"
                    searchColumn = "LedAddress"

            End Select

            ' Apply filter only if we have a ledger type and a search column
            If ledgerType <> "" And searchColumn <> "" Then
                ' Use single quotes around string literals in the filter
                LedgerHeadTblBindingSource.Filter = String.Format("LedLedgerType = '{0}' AND {1} LIKE '%{2}%'",
                                                          ledgerType, searchColumn, searchCriteria)
            Else
                ' Remove filter if there is no ledger type or search column
                LedgerHeadTblBindingSource.RemoveFilter()
            End If

        Catch ex As Exception
            ' Handle any errors that occur during filtering
            LedgerHeadTblBindingSource.RemoveFilter()
            ' Reached after the filter has been cleared, so the grid shows every loaded row while
            ' the message is up.
            MsgBox("Error in search: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Also run by Escape. Saves the current search mode for the next opening and closes without
    ''' passing any party back.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim dir As String = My.Application.Info.DirectoryPath
        Dim filename As String = dir & "\LSTPartySearch.dll"


        Dim FILE_NAME As String = filename
        ' Deleting first leaves only the latest mode in the file; the writer below appends, and
        ' Timer1 reads just the first line.
        If System.IO.File.Exists(FILE_NAME) = True Then

            System.IO.File.Delete(FILE_NAME)

        End If

        Dim textwriter As StreamWriter
        textwriter = My.Computer.FileSystem.OpenTextFileWriter(filename, True)
        textwriter.WriteLine(ItemSearchModeComboBox.Text)

        textwriter.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stretches the shape over the whole form on every activation so it follows the current size.
    ''' </summary>
    Private Sub PartyHead_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' Runs once per enable: it disables itself at the end. It formats the numeric labels, restores
    ''' the search mode, applies the type filter, then loads the search text.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        DecimalPlaceBtn_Click(sender, e)

        ' If the file is missing or cannot be read, control jumps to L0, skipping the read, and
        ' the mode falls back to Search By Name.
        On Error GoTo L0
        Dim dir As String = My.Application.Info.DirectoryPath
        Dim filename As String = dir & "\LSTPartySearch.dll"

        Dim s As StreamReader
        s = My.Computer.FileSystem.OpenTextFileReader(filename)
        Dim sr As String = s.ReadLine()
        ' An empty first line keeps whatever mode the combo already shows.
        Select Case sr
            Case ""
            Case Else

                ItemSearchModeComboBox.Text = sr
        End Select
        s.Close()
L0:
        If ItemSearchModeComboBox.Text = "" Then
            ItemSearchModeComboBox.Text = "Search By Name"
        End If


        ' These checks use the plural label texts; the type filter is set only when the label
        ' holds one of them.
        If MoveLbl.Text = "Customers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
        End If
        If MoveLbl.Text = "Suppliers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
        End If

        ' Builds the same type-plus-column filter as SearchText2_TextChanged, choosing the column
        ' from the mode text; any error jumps to L1 so the steps after it still run.
        If SearchText2.Text <> "" Then


            On Error GoTo L1

            If MoveLbl.Text = "Customers" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedName Like '%" & SearchText2.Text & "%'"
                End If

                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedgID Like '%" & SearchText2.Text & "%'"
                End If

                If ItemSearchModeComboBox.Text = "Search By Mob" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedMobNo Like '%" & SearchText2.Text & "%'"
                End If
                If ItemSearchModeComboBox.Text = "Search By Address" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedAddress Like '%" & SearchText2.Text & "%'"
                End If

            End If
            If MoveLbl.Text = "Suppliers" Then
                If ItemSearchModeComboBox.Text = "Search By Name" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'and LedName Like '%" & SearchText2.Text & "%'"
                End If
                If ItemSearchModeComboBox.Text = "Search By ID" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'and LedgID Like '%" & SearchText2.Text & "%'"
                End If

                If ItemSearchModeComboBox.Text = "Search By Mob" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'and LedMobNo Like '%" & SearchText2.Text & "%'"
                End If
                If ItemSearchModeComboBox.Text = "Search By Address" Then
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'and LedAddress Like '%" & SearchText2.Text & "%'"
                End If
            End If
        End If
L1:
        ' Assigning the text raises SearchText2_TextChanged, so the filter is rebuilt from the
        ' party name already on MainTransaction2; the caret goes to the end so typing continues
        ' there.
        SearchText2.Text = MainTransaction2.PartyMain.Text
        SearchText2.Focus()
        SearchText2.SelectionStart = SearchText2.Text.Length
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The arrow keys move focus to the grid, Escape behaves like Button1 (save mode and close),
    ''' and Enter behaves like OK.
    ''' </summary>
    Private Sub PartyHead_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Escape Then
            Button1_Click(sender, e)
        End If

        If e.KeyCode = Keys.Enter Then
            OkBtn_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Builds a format from MdiMainFrm.ComDesimalPlsTextBox, e.g. "N2" gives "{0:N2}", turning
    ''' 1234.5 into 1,234.50 under comma grouping, then strips commas to 1234.50. A conversion
    ''' failure jumps to L0 and leaves later labels as they were.
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        On Error GoTo L0
        Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        If Balance.Text <> "" Then
            Balance.Text = String.Format(format, Convert.ToDouble(Balance.Text))
            Balance.Text = Balance.Text.Replace(",", String.Empty)
        End If
        If LedDefaultDiscPerLabel1.Text <> "" Then
            LedDefaultDiscPerLabel1.Text = String.Format(format, Convert.ToDouble(LedDefaultDiscPerLabel1.Text))
            LedDefaultDiscPerLabel1.Text = LedDefaultDiscPerLabel1.Text.Replace(",", String.Empty)
        End If
        If LedCreditLimitAmtLabel1.Text <> "" Then
            LedCreditLimitAmtLabel1.Text = String.Format(format, Convert.ToDouble(LedCreditLimitAmtLabel1.Text))
            LedCreditLimitAmtLabel1.Text = LedCreditLimitAmtLabel1.Text.Replace(",", String.Empty)
        End If
L0:
    End Sub

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        ' With no row selected nothing is passed back, the form stays open and the search mode is
        ' not saved.
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' Invoice mode: the transaction form is open and no work-in-progress selection is active.
        ' The project branches below are tried in order and the first match wins.
        If MainTransaction2.Visible = True And SelectWIP.Visible = False Then
            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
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
            ' Sums the debit postings of the selected ledger, taken from grid cell 0, for the
            ' branch shown on the main frame.
            cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @branch and LedLedgerName = @ledger"
            cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@ledger", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
            cmd.ExecuteNonQuery()
            Dim dataReader As SqlDataReader = cmd.ExecuteReader()
            Dim totaldr As String
            Dim totalcr As String
            ' SUM over no matching rows gives NULL, whose ToString is empty, and Val of an empty
            ' string is 0, so a party with no postings gets a zero side.
            If dataReader.Read() Then
                totaldr = dataReader(0).ToString()

            End If
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()

            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @branch and LedLedgerName = @ledger"
            cmd.Parameters.AddWithValue("@branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@ledger", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
            cmd.ExecuteNonQuery()
            Dim dataReader1 As SqlDataReader = cmd.ExecuteReader()
            If dataReader1.Read() Then
                totalcr = dataReader1(0).ToString()
            End If
            con.Close()

            ' Balance is debits minus credits, e.g. 5000 debit and 1200 credit give 3800, then
            ' reformatted to the configured decimal places.
            Balance.Text = Val(totaldr) - Val(totalcr)
            DecimalPlaceBtn_Click(sender, e)

            MainTransaction2.ParOtstLbl.Text = Balance.Text
            ' Cell positions follow the grid's column order: 0 name, 2 tax number, 3 mobile, 4 to
            ' 7 for the combo, state, state code and party type. Reordering the grid's columns
            ' changes what is copied where.
            MainTransaction2.PartyMain.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.TaxNoTXT.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value)
            MainTransaction2.PartyMOB.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            MainTransaction2.PartyAddressTxt.Text = LedAddressLabel1.Text
            MainTransaction2.PricelistCombo.Text = LedDefaultPricelistLabel1.Text
            MainTransaction2.MSModeOfPaymentComboBox.Text = LedDefaultMOPLabel1.Text
            MainTransaction2.DiscPers.Text = LedDefaultDiscPerLabel1.Text
            MainTransaction2.AreaTxt.Text = LedAreaLabel1.Text
            MainTransaction2.ComboBox1.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
            MainTransaction2.PartyStateTXT.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            MainTransaction2.PartyStateCodeTXT.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value
            MainTransaction2.PartyType.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value
            ' Each blank or whitespace cell in 15 to 23 is sent as "0" so the transaction form
            ' never gets an empty value for these fields.
            If LedgerHeadTblDataGridView.CurrentRow IsNot Nothing Then
                With LedgerHeadTblDataGridView.CurrentRow
                    ' Index 15: CRIdentifier
                    MainTransaction2.CRTxt.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(15).Value)), "0", Convert.ToString(.Cells(15).Value))

                    ' Index 16: Street
                    MainTransaction2.StreetTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(16).Value)), "0", Convert.ToString(.Cells(16).Value))

                    ' Index 17: Block
                    MainTransaction2.BlockTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(17).Value)), "0", Convert.ToString(.Cells(17).Value))

                    ' Index 18: Building
                    MainTransaction2.BldgTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(18).Value)), "0", Convert.ToString(.Cells(18).Value))

                    ' Index 19: RoomUnit
                    MainTransaction2.FlatTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(19).Value)), "0", Convert.ToString(.Cells(19).Value))

                    ' Index 20: City
                    MainTransaction2.CityTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(20).Value)), "0", Convert.ToString(.Cells(20).Value))

                    ' Index 21: CountryCode
                    MainTransaction2.CountryCodeTXT.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(21).Value)), "0", Convert.ToString(.Cells(21).Value))

                    ' Index 22: PartyCategory 
                    MainTransaction2.PartyCategory.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(22).Value)), "0", Convert.ToString(.Cells(22).Value))

                    ' Index 23: PartyCountry
                    MainTransaction2.CountryTxt.Text = If(String.IsNullOrWhiteSpace(Convert.ToString(.Cells(23).Value)), "0", Convert.ToString(.Cells(23).Value))

                End With
            End If

            ' The supply type comes from comparing the company's state label with the party's
            ' state.
            If MdiMainFrm.ComStateLabel2.Text = MainTransaction2.PartyStateTXT.Text Then
                MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE"
            Else
                MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE"
            End If
            ' Val reads leading digits, so a tax number such as 29ABC counts as 29 and gives B to
            ' B, while one starting with a letter counts as 0 and gives B to C.
            If Val(MainTransaction2.TaxNoTXT.Text) > 0 Then
                MainTransaction2.GSTBusType.Text = "B to B"
            Else
                MainTransaction2.GSTBusType.Text = "B to C"
            End If
            ' After this, an interstate type remains only for B to B parties; a B to C party from
            ' another state is set to intrastate.
            If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE"
                MainTransaction2.GSTBusType.Text = "B to C"
            End If
            ' Only the placeholder text "Employee" is replaced with cell 9, so an employee already
            ' chosen on the transaction is kept.
            If MainTransaction2.EmployeeTxt.Text = "Employee" Then
                MainTransaction2.EmployeeTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(9).Value
            End If

            MainTransaction2.TaxModeCmb.Text = LedDefTaxCalculationLabel1.Text

            ' A zero or non-numeric credit limit means no limit, shown as Open with ALLOW;
            ' otherwise cell 12 supplies what happens when the limit is exceeded.
            If Val(LedgerHeadTblDataGridView.CurrentRow.Cells(11).Value) = 0 Then
                MainTransaction2.CreditLimitLBL.Text = "Open"
                MainTransaction2.LimitPermissonLBL.Text = "ALLOW"

            Else
                MainTransaction2.CreditLimitLBL.Text = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(11).Value)
                MainTransaction2.LimitPermissonLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(12).Value
            End If

            If Val(LedgerHeadTblDataGridView.CurrentRow.Cells(13).Value) = 0 Then
                MainTransaction2.CreditDaysTxt.Text = "Open"
                MainTransaction2.CreditDaysIFExceed.Text = "ALLOW"
            Else
                MainTransaction2.CreditDaysTxt.Text = Val(LedgerHeadTblDataGridView.CurrentRow.Cells(13).Value)
                MainTransaction2.CreditDaysIFExceed.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(14).Value
            End If
            ' "Open" has Val 0, so the due date changes only for numeric credit days, e.g. 30 days
            ' after the document date.
            If Val(MainTransaction2.CreditDaysTxt.Text) > 0 Then
                MainTransaction2.DueDatePicker.Value = MainTransaction2.DatePicMain.Value.AddDays(Val(MainTransaction2.CreditDaysTxt.Text))
            End If
            ' Closing runs PartySelection_Closed, which re-enables Button4, before focus moves to
            ' the reference field.
            Me.Close()
            MainTransaction2.ReferMain.Focus()
        ElseIf NewProject.Visible = True And MainTransaction2.Visible = True And SelectWIP.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()

        ElseIf NewProject.Visible = True And Journalfrm3.Visible = True And SelectWIP.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()
        ElseIf NewProject.Visible = True And RecPayFrm.Visible = True And SelectWIP.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()
        ElseIf NewProject.Visible = True And RecPayPartyFrm.Visible = True And SelectWIP.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()
        ElseIf NewProject.Visible = True And ProjectDashboard.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()
        ElseIf NewProject.Visible = True And WIP_Dashboard.Visible = True Then
            NewProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            NewProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            NewProject.ProjectLocationTxt.Focus()

        ElseIf EditProject.Visible = True And WIP_Dashboard.Visible = True Then
            EditProject.CustomerNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditProject.CustomerContactTxt.Text = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value)
            EditProject.CustomerAddress.Text = LedAddressLabel1.Text
            Me.Close()
            EditProject.ProjectLocationTxt.Focus()
        End If


        ' Runs after every branch, including when none matched, so the search mode is saved even
        ' if the form stays open.
        Dim dir As String = My.Application.Info.DirectoryPath
        Dim filename As String = dir & "\LSTPartySearch.dll"


        Dim FILE_NAME As String = filename
        If System.IO.File.Exists(FILE_NAME) = True Then

            System.IO.File.Delete(FILE_NAME)

        End If

        Dim textwriter As StreamWriter
        textwriter = My.Computer.FileSystem.OpenTextFileWriter(filename, True)
        textwriter.WriteLine(ItemSearchModeComboBox.Text)

        textwriter.Close()
    End Sub

    ''' <summary>
    ''' One-shot trigger for OkBtn_Click; disabling it after the call stops repeated selections.
    ''' </summary>
    Private Sub okclicktimer_Tick(sender As Object, e As EventArgs) Handles okclicktimer.Tick
        OkBtn_Click(sender, e)
        okclicktimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns focus to the search box so typing resumes right after the mode changes.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            ' Reloads the grid with the ledger type typed in the toolbar box; any failure is only
            ' shown in a message box.
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LedLedgerTypeToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Pairs with the disable in PartyHead_Load.
    ''' </summary>
    Private Sub PartySelection_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        MainTransaction2.Button4.Enabled = True

    End Sub

    ''' <summary>
    ''' Opens the new-party form in place of this one, telling it through MdiMainFrm.VCTemp which
    ''' ledger type to create. Project contexts always ask for Customers; otherwise the type follows
    ''' the voucher type in cell 1 of the transaction form's current voucher settings row.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If NewProject.Visible = True And ProjectDashboard.Visible = True Then
            MdiMainFrm.VCTemp.Text = "Customers"
            Me.Close()
            NewPartyHead.ShowDialog()

        ElseIf NewProject.Visible = True And WIP_Dashboard.Visible = True Then
            MdiMainFrm.VCTemp.Text = "Customers"
            Me.Close()
            NewPartyHead.ShowDialog()
        ElseIf NewProject.Visible = True And Journalfrm3.Visible = True Then
            MdiMainFrm.VCTemp.Text = "Customers"
            Me.Close()
            NewPartyHead.ShowDialog()
        ElseIf NewProject.Visible = True And RecPayFrm.Visible = True Then
            MdiMainFrm.VCTemp.Text = "Customers"
            Me.Close()
            NewPartyHead.ShowDialog()
        ElseIf NewProject.Visible = True And RecPayPartyFrm.Visible = True Then
            MdiMainFrm.VCTemp.Text = "Customers"
            Me.Close()
            NewPartyHead.ShowDialog()
        Else
            ' Purchase-side voucher types create a supplier.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then

                MdiMainFrm.VCTemp.Text = "Suppliers"
                Me.Close()
                NewPartyHead.ShowDialog()
            End If

            ' Sales-side voucher types create a customer; a voucher type in neither list leaves
            ' this form open and opens nothing.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then

                MdiMainFrm.VCTemp.Text = "Customers"
                Me.Close()
                NewPartyHead.ShowDialog()
            End If

        End If
    End Sub

    Private Sub MoveLbl_Click(sender As Object, e As EventArgs) Handles MoveLbl.Click

    End Sub
End Class
End Namespace
