' Shows ledger heads of one ledger type in a dialog where the user can search them with the
' hardware keyboard or a built-in on-screen keyboard, and then passes the chosen party's details
' into other open forms. On load it fills LedgerHeadTbl for the type held in MoveLbl, builds the
' soft keyboard and hooks every TextBox and ComboBox so that the last one focused receives the key
' presses. Timer1 then restores the saved search mode from a one-line text file next to the
' executable, applies a starting filter and seeds the search box, and each later edit of the box
' filters the binding source again. OkBtn, also reached through Enter and okclicktimer, sums the
' ledger's debits and credits and copies the balance and party fields into MainTransaction2 or the
' KOT forms. It then saves the search mode and closes the dialog.
Imports System.Data.SqlClient
Imports System.IO
Public Class PartySelection
#Region "On Screen keyboard"

    ' === SOFT KEYBOARD ===

    Private ShiftEnabled As Boolean = False
    ''' <summary>
    ''' Shift and Caps combine by Xor: letters are shown and typed in upper case only when exactly
    ''' one of the two flags is on.
    ''' </summary>
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' Holds the TextBox or ComboBox that last gained focus. The soft keyboard writes into it and
    ''' does nothing while it is Nothing.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing

#End Region


    ''' <summary>
    ''' OkBtn_Click reuses this connection and command for both balance queries, and it sets the
    ''' connection string again on each click.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' The drag flag and the cursor offsets are shared by the three MoveLbl mouse handlers, so the
    ''' borderless form can be dragged by that label.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' While dragging, keeps the cursor at the same offset from the form's top-left corner, so the
    ''' form follows the mouse and its corner does not jump to the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then

            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub
    ''' <summary>
    ''' Stores where the cursor sits inside the form. With the form at (400,250) and the cursor at
    ''' (500,300), the offsets are 100 and 50. Moving the cursor to (600,320) then places the form
    ''' at (500,270).
    ''' </summary>
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The adapter's connection string comes from Form1.DTConText before the fill. The ledger type
    ''' passed to the query is MoveLbl's text, so that label must already hold the wanted type when
    ''' the form loads.
    ''' </summary>
    Private Sub PartyHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.MoveLbl.Text)

        ' Button4 stays disabled while this dialog is open. PartySelection_Closed enables it
        ' again.
        MainTransaction2.Button4.Enabled = False

        CreateKeyboard()
        ' Walks the whole control tree, so every TextBox and ComboBox on the form, at any depth,
        ' reports its focus to ActiveControlBox.
        AddHandlerToInputs(Me)
    End Sub
    ''' <summary>
    ''' Recursive walk. Both Enter and GotFocus are hooked, but each only sets the same field, so an
    ''' input that raises both simply records itself twice.
    ''' </summary>
    Private Sub AddHandlerToInputs(parent As Control)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBox Then
                Dim tb As TextBox = CType(ctl, TextBox)
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctl Is ComboBox Then
                Dim cb As ComboBox = CType(ctl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If

            ' Recurses into containers such as panels. Without this, inputs placed inside a
            ' container would never become the active box.
            If ctl.HasChildren Then
                AddHandlerToInputs(ctl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' TryCast leaves ActiveControlBox as Nothing when the sender is not a Control, and
    ''' KeyButton_Click then ignores every key.
    ''' </summary>
    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ActiveControlBox = TryCast(sender, Control)
    End Sub

#Region "On Screen keyboard"


    ''' <summary>
    ''' Clears the panel first, so a second call rebuilds the keyboard instead of stacking new
    ''' buttons on the old ones. The method ends by toggling Caps once: on the first call
    ''' CapsEnabled goes from False to True, so the keyboard starts in capitals.
    ''' </summary>
    Private Sub CreateKeyboard()
        KeyBoardPanel.Controls.Clear()

        Dim rows As String() = {
            "1 2 3 4 5 6",
            "7 8 9 0 - =",
            "q w e r t y",
            "u i o p [ ]",
            "\ a s d f g",
            "h j k l ; '",
            "z x c v b n",
            "m , . /"
        }

        Dim panelWidth As Integer = KeyBoardPanel.Width
        Dim keyHeight As Integer = 45
        Dim spacing As Integer = 5

        ' The widest row has 6 keys. keyWidth takes off a 20 px margin twice and the gaps between
        ' keys. For a 400 px panel: (400 - 20 - 5*5 - 20) \ 6 = 335 \ 6 = 55 px, using integer
        ' division.
        Dim maxKeysInRow As Integer = rows.Max(Function(r) r.Split(" "c).Length)
        Dim keyWidth As Integer = (panelWidth - 20 - (maxKeysInRow - 1) * spacing - 20) \ maxKeysInRow

        ' The first row starts 10 px from the top, and each row moves down by keyHeight + spacing
        ' = 50 px.
        Dim rowTop As Integer = 10
        For Each row In rows
            Dim keyLeft As Integer = 10
            For Each keyText In row.Split(" "c)
                Dim btn As New Button()
                btn.Text = keyText
                btn.Width = keyWidth
                btn.Height = keyHeight
                btn.Left = keyLeft
                btn.Top = rowTop
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Me.BackColor
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
                ' Every character key goes through KeyButton_Click, which reads the button's
                ' current Text. UpdateKeysCase changes that Text when Shift or Caps toggles.
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)
                keyLeft += btn.Width + spacing
            Next
            rowTop += keyHeight + spacing
        Next

        ' Bottom row with Caps and Shift
        Dim bottomKeys As String() = {"Space", "Caps", "Clear", "Shift", "Backspace"}
        ' Bottom row: Space and Backspace are 1.5 keys wide, and the other keys are one key wide.
        ' With keyWidth 55, CInt(82.5) rounds to 82 (banker's rounding). The row spans
        ' 82+55+55+55+82 plus four 5 px gaps, 349 px in all.
        Dim leftBottom As Integer = 10
        For Each key In bottomKeys
            Dim btn As New Button
            btn.Text = key
            btn.Height = keyHeight
            btn.Top = rowTop
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            If key = "Space" Then
                btn.Width = CInt(keyWidth * 1.5)
            ElseIf key = "Backspace" Then
                btn.Width = CInt(keyWidth * 1.5)
            Else
                btn.Width = keyWidth * 1
            End If
            btn.Left = leftBottom
            leftBottom += btn.Width + spacing
            ' Every bottom key also gets KeyButton_Click. For Space, Clear and Backspace, it is
            ' the only handler that acts.
            AddHandler btn.Click, AddressOf KeyButton_Click
            If key = "Shift" Then
                ' Shift and Caps get a second handler after KeyButton_Click. KeyButton_Click
                ' ignores those texts, and their length is over 1, so it does not reset Shift;
                ' only the toggle handler changes the flag.
                AddHandler btn.Click, AddressOf ShiftButton_Click
            End If

            If key = "Caps" Then
                AddHandler btn.Click, AddressOf CapsButton_Click
            End If

            KeyBoardPanel.Controls.Add(btn)
        Next
        rowTop += keyHeight + spacing

        ' Initialize keyboard
        CapsButton_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked button's displayed text. The named keys have fixed texts, and
    ''' everything else is treated as a literal character.
    ''' </summary>
    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        ' With no input focused yet, key presses are dropped. Shift and Caps still toggle through
        ' their own handlers.
        If ActiveControlBox Is Nothing Then Exit Sub

        Select Case btn.Text
            Case "Space"
                SendToActive(" ")
            Case "Clear"
                If TypeOf ActiveControlBox Is TextBox Then
                    CType(ActiveControlBox, TextBox).Clear()
                ElseIf TypeOf ActiveControlBox Is ComboBox Then
                    CType(ActiveControlBox, ComboBox).Text = ""
                End If
            Case "Enter"
                SendToActive(Environment.NewLine)
            Case "Backspace"
                PerformBackspaceOnActive()
            Case "Shift", "Caps"
                ' No actual character to insert - handled via button click flags
            Case Else
                Dim charToSend As String = btn.Text
                ' Digits and punctuation pass through ToUpper unchanged. Letters take their case
                ' from the Xor rule, whatever their label shows. For example, with Caps on and
                ' Shift off, "q" types "Q"; with both on, it types "q".
                If ShiftEnabled Xor CapsEnabled Then
                    charToSend = charToSend.ToUpper()
                ElseIf Char.IsLetter(charToSend(0)) Then
                    charToSend = charToSend.ToLower()
                End If
                SendToActive(charToSend)
        End Select

        ' Reset Shift after a single keypress ONLY
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ' Shift is one-shot. Any single-character key clears it, while Space, Clear and
            ' Backspace (texts longer than 1) leave it on.
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the selection, or inserts at the caret, and then moves the caret past the new text.
    ''' Assigning Text resets the caret, which is why SelectionStart is set afterwards. Example:
    ''' "abcd" with caret 2 and selection length 1, input "X": "abd", then "abXd", caret 3.
    ''' </summary>
    Private Sub SendToActive(inputText As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim insertIndex As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(insertIndex, tb.SelectionLength).Insert(insertIndex, inputText)
                tb.SelectionStart = insertIndex + inputText.Length
            Else
                tb.Text = tb.Text.Insert(insertIndex, inputText)
                tb.SelectionStart = insertIndex + inputText.Length
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim insertIndex As Integer
            ' If reading the ComboBox caret throws or gives a negative value, the text goes at the
            ' end.
            Try
                insertIndex = cb.SelectionStart
            Catch
                insertIndex = cb.Text.Length
            End Try
            If insertIndex < 0 Then insertIndex = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(insertIndex, cb.SelectionLength).Insert(insertIndex, inputText)
                ' Errors from setting the ComboBox caret are swallowed, so the inserted text stays
                ' even when the caret cannot be placed.
                Try
                    cb.SelectionStart = insertIndex + inputText.Length
                Catch
                End Try
            Else
                cb.Text = cb.Text.Insert(insertIndex, inputText)
                Try
                    cb.SelectionStart = insertIndex + inputText.Length
                Catch
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selection if there is one; otherwise deletes the character before the caret. At
    ''' position 0 with no selection, nothing changes. Example: "abc" with caret 3 gives "ab" with
    ''' caret 2.
    ''' </summary>
    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim selStart As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(selStart, tb.SelectionLength)
                tb.SelectionStart = selStart
            ElseIf selStart > 0 Then
                tb.Text = tb.Text.Remove(selStart - 1, 1)
                tb.SelectionStart = selStart - 1
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim selStart As Integer
            Try
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
            ' As in SendToActive, an unreadable or negative ComboBox caret is treated as the end
            ' of the text, so Backspace then removes the last character.
            If selStart < 0 Then selStart = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(selStart, cb.SelectionLength)
                Try
                    cb.SelectionStart = selStart
                Catch
                End Try
            ElseIf selStart > 0 Then
                cb.Text = cb.Text.Remove(selStart - 1, 1)
                Try
                    cb.SelectionStart = selStart - 1
                Catch
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Toggles Shift. KeyButton_Click turns it off again after the next single-character key.
    ''' </summary>
    Private Sub ShiftButton_Click(sender As Object, e As EventArgs)
        ShiftEnabled = Not ShiftEnabled
        UpdateKeysCase()
    End Sub

    Private Sub CapsButton_Click(sender As Object, e As EventArgs)
        CapsEnabled = Not CapsEnabled
        UpdateKeysCase()
    End Sub

    ''' <summary>
    ''' Relabels only the single-letter buttons. Digits, punctuation and the named keys keep their
    ''' text, so the Select Case in KeyButton_Click still matches them.
    ''' </summary>
    Private Sub UpdateKeysCase()
        For Each ctrl As Control In KeyBoardPanel.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = CType(ctrl, Button)
                If btn.Text.Length = 1 AndAlso Char.IsLetter(btn.Text(0)) Then
                    If ShiftEnabled Xor CapsEnabled Then
                        btn.Text = btn.Text.ToUpper()
                    Else
                        btn.Text = btn.Text.ToLower()
                    End If
                End If
            End If
        Next
    End Sub

#End Region

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits any pending edit in the focused control. EndEdit pushes the current row
        ' into the dataset, and UpdateAll then writes all changed tables back through the adapter
        ' manager.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Rebuilds the BindingSource filter on every edit of the search box.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        Try
            ' Escapes the text for DataView filter syntax: quotes are doubled, and [, % and * are
            ' bracketed so LIKE matches them literally. "[" is replaced first, so the brackets
            ' added for % and * are not escaped again. Example: "50%" becomes "50[%]".
            Dim searchText As String = SearchText2.Text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
            Dim columnToSearch As String = ""

            Dim filterBy As String = ""
            ' filterBy is set only when MoveLbl reads exactly "Customer" or "Supplier". Any other
            ' label text removes the filter.
            If Me.MoveLbl.Text = "Customer" Then
                filterBy = "Customer"
            ElseIf Me.MoveLbl.Text = "Supplier" Then
                filterBy = "Supplier"
            End If


            ' Maps the search mode to a column. An unrecognised mode leaves the column empty, and
            ' the filter is removed.
            Select Case ItemSearchModeComboBox.Text
                Case "Search By Name" : columnToSearch = "LedName"
                Case "Search By ID" : columnToSearch = "LedgID"
                Case "Search By Mob" : columnToSearch = "LedMobNo"
                Case "Search By Address" : columnToSearch = "LedAddress"
            End Select

            If filterBy <> "" And columnToSearch <> "" Then
                ' Example: label "Customer", mode "Search By Mob", text "98" gives LedLedgerType =
                ' 'Customer' AND LedMobNo LIKE '%98%'.
                LedgerHeadTblBindingSource.Filter = $"LedLedgerType = '{filterBy}' AND {columnToSearch} LIKE '%{searchText}%'"

            Else
                LedgerHeadTblBindingSource.RemoveFilter()
            End If

        Catch ex As Exception
            ' On any error in building or applying the filter, the full list is shown again and
            ' MsgForm reports the failure on top.
            LedgerHeadTblBindingSource.RemoveFilter()
            MsgForm.MsgLabel.Text = "Error in search"
            MsgForm.Show()
            MsgForm.TopMost = True
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current search mode and closes. Because the file is deleted before it is opened
    ''' for append, it always holds just this one line. Timer1_Tick reads it back the next time.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim filePath As String = appPath + "\LSTPartySearch.dll"
        Dim myFile As String = filePath
        If (System.IO.File.Exists(myFile)) Then
            System.IO.File.Delete(myFile)
        End If

        Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
        writer.WriteLine(ItemSearchModeComboBox.Text)
        writer.Close()

        Close()
    End Sub

    Private Sub PartyHead_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the border shape to the form's full size each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Runs once, since it disables itself at the end. It first formats the numeric labels, then
    ''' restores the search mode. If the file is missing or unreadable, On Error jumps straight to
    ''' error1 and skips the read.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        DecimalPlaceBtn_Click(sender, e)
        On Error GoTo error1
        Dim appPath As String = My.Application.Info.DirectoryPath
        Dim filePath As String = appPath + "\LSTPartySearch.dll"
        Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
        Dim myValue As String = reader.ReadLine()

        Dim value As String
        value = myValue

        ' An empty first line keeps the combo's current text. Any other value becomes the search
        ' mode.
        Select Case value
            Case ""
            Case Else
                ItemSearchModeComboBox.Text = value
        End Select
        reader.Close()
error1:
        ' With no saved or current mode, searching by name is the default.
        If ItemSearchModeComboBox.Text = "" Then
            ItemSearchModeComboBox.Text = "Search By Name"
        End If

        ' This method compares against the plural texts "Customers" and "Suppliers" to pick the
        ' type filter, unlike SearchText2_TextChanged.
        If MoveLbl.Text = "Customers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
        End If
        If MoveLbl.Text = "Suppliers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
        End If

        If SearchText2.Text <> "" Then

            ' Any error while setting a filter jumps to Listout, leaving whatever filter was
            ' already applied.
            On Error GoTo Listout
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
Listout:
        End If

        ' Seeds the search box with the party already entered on MainTransaction2. A changed value
        ' raises TextChanged, so SearchText2_TextChanged filters again right away.
        SearchText2.Text = MainTransaction2.PartyMain.Text

        SearchText2.Focus()
        ' Places the caret at the end, so typing extends the seeded name.
        SearchText2.SelectionStart = SearchText2.Text.Length
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Up and Down move focus into the grid, Escape acts like Button1 (save the mode and close),
    ''' and Enter acts like OK.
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
    ''' Builds a composite format from the company's decimal setting, for example "N2" gives
    ''' "{0:N2}". 1234.5 becomes "1,234.50", and stripping the commas gives "1234.50", which CDbl
    ''' and Val can read again. A non-numeric label jumps to Decimalerror and leaves the labels
    ''' after it unformatted.
    ''' </summary>
    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        On Error GoTo Decimalerror
        Dim valTxt As String
        valTxt = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        If Balance.Text <> "" Then
            Balance.Text = String.Format(valTxt, CDbl(Balance.Text))
            Balance.Text = Balance.Text.Replace(",", String.Empty)
        End If
        If LedDefaultDiscPerLabel1.Text <> "" Then
            LedDefaultDiscPerLabel1.Text = String.Format(valTxt, CDbl(LedDefaultDiscPerLabel1.Text))
            LedDefaultDiscPerLabel1.Text = LedDefaultDiscPerLabel1.Text.Replace(",", String.Empty)
        End If
        If LedCreditLimitAmtLabel1.Text <> "" Then
            LedCreditLimitAmtLabel1.Text = String.Format(valTxt, CDbl(LedCreditLimitAmtLabel1.Text))
            LedCreditLimitAmtLabel1.Text = LedCreditLimitAmtLabel1.Text.Replace(",", String.Empty)
        End If
Decimalerror:
    End Sub
    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        ' Does nothing when the grid has no current row, since every branch below reads cells from
        ' it.
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Chooses the target from which forms are visible: MainTransaction2 alone,
        ' MainTransaction2 with KOTfrm, or MainTransaction2 with KOT_OrderTaking.
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
            ' MainTransaction2 branch: computes the party balance and then copies the party's
            ' defaults into the voucher form.
            If MainTransaction2.Visible = True And KOTfrm.Visible = False Then
                '#########################################################
                'Bal
                con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then con.Close()
                'Debit
                con.Open()
                If con.State = ConnectionState.Open Then con.Close()
                'Debit
                con.Open()
                ' A new command for each query, so the @Branch and @LedgerName parameters added
                ' for the debit query are not carried into the credit query.
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                'Debit
                cmd.CommandText = "SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName"
                ' Both sums are limited to the current branch label and to the ledger name in grid
                ' cell 0.
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.ExecuteNonQuery()
                Dim DR As SqlDataReader
                DR = cmd.ExecuteReader
                Dim DebitAmt As String
                ' SUM over no matching rows returns NULL. Its ToString is an empty string, and
                ' Val("") is 0, so a ledger with no entries gets a zero balance.
                If DR.Read Then
                    DebitAmt = DR.Item(0).ToString
                End If
                con.Close()
                'Credit
                Dim CreditAmt As String
                If con.State = ConnectionState.Open Then con.Close()
                'Cr
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                'Cr
                cmd.CommandText = "SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedBranch = @Branch and LedLedgerName = @LedgerName"
                cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
                cmd.Parameters.AddWithValue("@LedgerName", Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value))
                cmd.ExecuteNonQuery()
                Dim CRE As SqlDataReader
                CRE = cmd.ExecuteReader
                If CRE.Read Then
                    CreditAmt = CRE.Item(0).ToString
                End If

                'Bal
                con.Close()
                '#########################################################
                Balance.Text = Val(DebitAmt) - Val(CreditAmt)
                ' Balance is debits minus credits. With Dr 1500 and Cr 400 it is 1100, formatted
                ' to the decimal setting before being copied to ParOtstLbl.
                DecimalPlaceBtn_Click(sender, e)
                MainTransaction2.ParOtstLbl.Text = Balance.Text
                ' Cells are read by position: 0 name, 2 tax number, 3 mobile, 4 to 7 further party
                ' fields, 9 employee, 11 to 14 credit settings. Reordering the grid's columns
                ' changes what is copied.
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

                ' Same state as the company means an intrastate transaction; otherwise interstate.
                If MdiMainFrm.ComStateLabel2.Text = MainTransaction2.PartyStateTXT.Text Then
                    MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE"
                Else
                    MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE"
                End If
                ' Val reads only leading digits. A tax number starting with a non-zero digit is
                ' treated as B to B, while an empty one, or one starting with a letter, gives 0
                ' and B to C.
                If Val(MainTransaction2.TaxNoTXT.Text) > 0 Then
                    MainTransaction2.GSTBusType.Text = "B to B"
                Else
                    MainTransaction2.GSTBusType.Text = "B to C"
                End If
                ' An interstate B to C sale is always recorded as intrastate.
                If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                    MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE"
                    MainTransaction2.GSTBusType.Text = "B to C"
                End If
                ' The employee field is filled from cell 9 only while it still holds the
                ' placeholder "Employee".
                If MainTransaction2.EmployeeTxt.Text = "Employee" Then MainTransaction2.EmployeeTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(9).Value
                MainTransaction2.TaxModeCmb.Text = LedDefTaxCalculationLabel1.Text

                ' A credit limit of 0 means no limit: "Open" and ALLOW. Otherwise the limit comes
                ' from cell 11 and the exceed rule from cell 12.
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
                ' "Open" gives Val 0, so the due date is set only for a positive number of credit
                ' days. For example, 30 days after the voucher date.
                If Val(MainTransaction2.CreditDaysTxt.Text) > 0 Then
                    MainTransaction2.DueDatePicker.Value = MainTransaction2.DatePicMain.Value.AddDays(Val(MainTransaction2.CreditDaysTxt.Text))
                End If

                ' The dialog closes first, and focus then moves to the reference field on
                ' MainTransaction2.
                Close()
                MainTransaction2.ReferMain.Focus()

            End If
            ' KOT branch: adds a new order row for the chosen party, saves it at once through the
            ' adapter, and starts the delivery or take-away flow.
            If MainTransaction2.Visible = True And KOTfrm.Visible = True Then

                If KOTfrm.SelectionTittle.Text = "Delivery" Then
                    KOTfrm.OrderMgmtBindingSource.AddNew()
                    ' Order cells 0, 6, 7 and 8 take party cells 1, 0, 2 and 10. Status is
                    ' "Serving", and the order type and branch are filled in as well.
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Delivery"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text

                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
                    KOTfrm.Validate()
                    KOTfrm.OrderMgmtBindingSource.EndEdit()
                    KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                    KOTfrm.OrderMgmtDataGridView.Focus()
                    KOTfrm.GridCellEnter()
                    Close()
                    KOTfrm.Deliveryflow()
                End If

                ' Same as Delivery with type "Take Away". Here the dialog closes before the grid
                ' is focused and GridCellEnter runs.
                If KOTfrm.SelectionTittle.Text = "Take Away" Then
                    KOTfrm.OrderMgmtBindingSource.AddNew()
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Take Away"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(10).Value
                    KOTfrm.Validate()
                    KOTfrm.OrderMgmtBindingSource.EndEdit()
                    KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                    Close()
                    KOTfrm.OrderMgmtDataGridView.Focus()
                    KOTfrm.GridCellEnter()
                    KOTfrm.TakeAwayflow()
                End If

            End If

            ' Remembers the search mode after every OK in this branch, in the same file that
            ' Button1_Click writes.
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath + "\LSTPartySearch.dll"
            Dim myFile As String = filePath
            If (System.IO.File.Exists(myFile)) Then
                System.IO.File.Delete(myFile)
            End If

            Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
            writer.WriteLine(ItemSearchModeComboBox.Text)
            writer.Close()

        End If

        ' Order-taking branch: copies only the name, mobile and address, then closes.
        If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
            KOT_OrderTaking.PartyLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            KOT_OrderTaking.MobLBL.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
            KOT_OrderTaking.AddressLBL.Text = LedAddressLabel1.Text
            Close()
        End If
    End Sub

    ''' <summary>
    ''' One-shot timer that triggers OK once and then stops itself.
    ''' </summary>
    Private Sub okclicktimer_Tick(sender As Object, e As EventArgs) Handles okclicktimer.Tick
        OkBtn_Click(sender, e)
        okclicktimer.Enabled = False
    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Refills the table for whatever type is typed in the toolstrip box, and shows any error in a
    ''' message box.
    ''' </summary>
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PartySelection_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Counterpart of the Load handler, which disabled Button4.
        MainTransaction2.Button4.Enabled = True
    End Sub

    Private Sub NewPatyBtn_Click(sender As Object, e As EventArgs) Handles NewPatyBtn.Click
        ' Picks the party type for NewPartyHead from the voucher type in cell 1 of
        ' MainTransaction2's current voucher row. Purchase-side vouchers get "Suppliers" and
        ' sales-side vouchers get "Customers". Any other type opens nothing.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Local Purchase" Then

            MdiMainFrm.VCTemp.Text = "Suppliers"
            NewPartyHead.Show()
            NewPartyHead.TopMost = True

        End If
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Cash Memo" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Service Register" _
            Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "POS" Then

            MdiMainFrm.VCTemp.Text = "Customers"
            NewPartyHead.Show()
            NewPartyHead.TopMost = True

        End If
    End Sub
End Class
