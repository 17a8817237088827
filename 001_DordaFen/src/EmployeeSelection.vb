''' <summary>
''' Lets the user pick an employee ledger row and writes it back into MainTransaction2, either into
''' its employee text box or into the current row of its transactions grid. On load, the form fills
''' the ledger table with rows of type "Employee". It then builds an on-screen keyboard and a number
''' pad, and hooks focus events so that keyboard keys go into whichever text box or combo box last
''' took focus. The number pad always writes NumberTxt, which filters rows by exact EmployeePIN,
''' while SearchText2 filters by LedName; both share the binding source's single Filter.
''' MainTransaction2.Button4 stays disabled from Load until this form's Closed event.
''' </summary>
Public Class EmployeeSelection

    ''' <summary>
    ''' One-shot modifier: cleared by KeyButton_Click after the next single-character key, so it
    ''' affects one letter only.
    ''' </summary>
    Private ShiftEnabled As Boolean = False
    ''' <summary>
    ''' Starts False but is flipped to True by the CapsButton_Click call at the end of
    ''' CreateKeyboard, so the keyboard opens in upper case.
    ''' </summary>
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' Target of on-screen keyboard input, set by Input_GotFocus; while it is Nothing,
    ''' KeyButton_Click ignores every key.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing

    ''' <summary>
    ''' Drag state for moving the form by MoveLbl; mousex/mousey hold the cursor's offset from the
    ''' form's top-left corner taken at mouse-down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor, e.g. Left 100
            ' and cursor X 130 at press gives mousex 30, so cursor X 200 puts Left at 170.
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


    Private Sub LedgerHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string is copied from Form1's DTConText text and must be set before the
        ' fill below runs.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Employee")
        ' Re-enabled in EmployeeSelection_Closed, so the two handlers must stay paired.
        MainTransaction2.Button4.Enabled = False
        ' AddHandlerToInputs only hooks TextBox and ComboBox controls, so the keyboard and pad
        ' buttons added around it receive no focus handlers.
        CreateKeyboard()
        AddHandlerToInputs(Me)
        CreateNumberPad()

    End Sub

    Private Sub CreateNumberPad()
        NumberPadPanel.Controls.Clear()

        Dim rows As String() = {
        "7 8 9",
        "4 5 6",
        "1 2 3",
        "0 ."
    }

        Dim spacing As Integer = 5
        Dim padding As Integer = 10
        ' One extra row is reserved for the Clear/Backspace row added after the loop.
        Dim totalRows As Integer = rows.Length + 1
        Dim maxButtonsPerRow As Integer = rows.Max(Function(r) r.Split(" ").Length)

        ' With a 250-pixel-wide panel and 3 keys per row: (250 - 20 - 10) \ 3 = 73 pixels per key.
        Dim buttonWidth As Integer = (NumberPadPanel.Width - padding * 2 - spacing * (maxButtonsPerRow - 1)) \ maxButtonsPerRow
        Dim buttonHeight As Integer = (NumberPadPanel.Height - padding * 2 - spacing * (totalRows - 1)) \ totalRows

        Dim topPos As Integer = padding

        ' Add regular number rows
        For Each rowKeys In rows
            Dim rowList As String() = rowKeys.Split(" ")
            Dim rowButtonCount As Integer = rowList.Length
            ' Centres shorter rows; because \ binds looser than *, the "0 ." row with 73-pixel
            ' keys gets (3 - 2) * 78 \ 2 = 39, so it starts at 49.
            Dim leftPos As Integer = padding + (maxButtonsPerRow - rowButtonCount) * (buttonWidth + spacing) \ 2

            For Each key In rowList
                Dim btn As New Button With {
                .Text = key,
                .Width = buttonWidth,
                .Height = buttonHeight,
                .Left = leftPos,
                .Top = topPos,
                .FlatStyle = FlatStyle.Flat,
                .BackColor = Panel1.BackColor,
                .ForeColor = Color.Black,
                .Font = New Font("Segoe UI", 14, FontStyle.Bold)
            }
                ' Every pad button shares one handler, which acts on the button's Text.
                AddHandler btn.Click, AddressOf KeyButton2_Click
                NumberPadPanel.Controls.Add(btn)
                leftPos += buttonWidth + spacing
            Next
            topPos += buttonHeight + spacing
        Next

        ' Bottom row: Clear and Backspace, side by side
        Dim bottomKeys As String() = {"Clear", "⌫"}
        ' The two bottom keys split the whole inner width between them instead of using the digit
        ' key width.
        Dim bottomButtonWidth As Integer = (NumberPadPanel.Width - padding * 2 - spacing) \ 2
        Dim leftStart As Integer = padding

        For Each key In bottomKeys
            Dim btn As New Button With {
            .Text = key,
            .Width = bottomButtonWidth,
            .Height = buttonHeight,
            .Left = leftStart,
            .Top = topPos,
            .FlatStyle = FlatStyle.Flat,
            .BackColor = Panel1.BackColor,
            .ForeColor = Color.Black,
            .Font = New Font("Segoe UI", 14, FontStyle.Bold)
        }
            AddHandler btn.Click, AddressOf KeyButton2_Click
            NumberPadPanel.Controls.Add(btn)
            leftStart += bottomButtonWidth + spacing
        Next
    End Sub

    ''' <summary>
    ''' Always edits NumberTxt regardless of which input has focus; each change fires
    ''' NumberTxt_TextChanged and refilters the grid.
    ''' </summary>
    Private Sub KeyButton2_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        Dim key As String = btn.Text

        Select Case key
            Case "Clear"
                NumberTxt.Text = ""
            Case "⌫"
                If NumberTxt.Text.Length > 0 Then
                    NumberTxt.Text = NumberTxt.Text.Substring(0, NumberTxt.Text.Length - 1)
                End If
            Case "."
                ' Allows at most one decimal point in the PIN text.
                If Not NumberTxt.Text.Contains(".") Then
                    NumberTxt.Text += "."
                End If
            Case Else
                NumberTxt.Text += key
        End Select
    End Sub


    ''' <summary>
    ''' Recurses into nested containers, but only reaches controls that exist when it runs, so
    ''' inputs added later never become keyboard targets.
    ''' </summary>
    Private Sub AddHandlerToInputs(parent As Control)
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is TextBox Then
                Dim tb As TextBox = CType(ctrl, TextBox)
                ' Both Enter and GotFocus are hooked; the handler only assigns a field, so firing
                ' twice is harmless.
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim cb As ComboBox = CType(ctrl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If

            If ctrl.HasChildren Then
                AddHandlerToInputs(ctrl)
            End If
        Next
    End Sub

    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ' TryCast leaves the target Nothing instead of throwing if the sender is not a Control.
        ActiveControlBox = TryCast(sender, Control)
    End Sub

    Private Sub CreateKeyboard()
        KeyBoardPanel.Controls.Clear()

        ' Define keyboard layout rows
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

        Dim totalWidth As Integer = KeyBoardPanel.Width
        Dim buttonHeight As Integer = 45
        Dim spacing As Integer = 5

        ' We'll normalize button width to fit the widest row
        Dim maxButtonsInAnyRow As Integer = rows.Max(Function(r) r.Split(" ").Length)
        ' 20 is subtracted twice although rows start at 10, e.g. a 400-pixel panel gives (400 - 20
        ' - 25 - 20) \ 6 = 55 per key.
        Dim buttonWidth As Integer = (totalWidth - 20 - ((maxButtonsInAnyRow - 1) * spacing) - 20) \ maxButtonsInAnyRow
        Dim topPosition As Integer = 10

        ' Create rows of character keys
        For Each row As String In rows
            Dim leftPosition As Integer = 10
            ' Keys are separated by single spaces, so the layout strings must not contain doubled
            ' spaces.
            For Each key As String In row.Split(" ")
                Dim btn As New Button()
                btn.Text = key
                btn.Width = buttonWidth
                btn.Height = buttonHeight
                btn.Left = leftPosition
                btn.Top = topPosition
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Me.BackColor ' Set to your form's background
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)
                leftPosition += btn.Width + spacing
            Next
            topPosition += buttonHeight + spacing
        Next

        ' Bottom control keys with wider proportions
        Dim bottomKeys As String() = {"Space", "Caps", "Clear", "Shift", "Backspace"}
        Dim leftPos As Integer = 10
        For Each key As String In bottomKeys
            Dim btn As New Button()
            btn.Text = key
            btn.Height = buttonHeight
            btn.Top = topPosition
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)

            Select Case key
                Case "Space"
                    ' The Double product is implicitly converted to Integer with
                    ' round-half-to-even, e.g. 55 * 1.5 = 82.5 becomes 82.
                    btn.Width = buttonWidth * 1.5
                Case "Backspace"
                    btn.Width = buttonWidth * 1.5
                Case Else
                    btn.Width = buttonWidth * 1
            End Select

            btn.Left = leftPos
            leftPos += btn.Width + spacing

            ' Shift and Caps get two handlers: KeyButton_Click ignores them, and the second
            ' handler toggles the state afterwards.
            AddHandler btn.Click, AddressOf KeyButton_Click

            If key = "Shift" Then AddHandler btn.Click, AddressOf ShiftButton_Click
            If key = "Caps" Then AddHandler btn.Click, AddressOf CapsButton_Click

            KeyBoardPanel.Controls.Add(btn)
        Next

        topPosition += buttonHeight + spacing
        ' Called with Nothing arguments only to turn caps on and relabel the letter keys.
        CapsButton_Click(Nothing, Nothing)
    End Sub


    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        If ActiveControlBox Is Nothing Then Exit Sub

        ' The button's current Text decides the action, so the relabelling in UpdateKeysCase also
        ' changes what gets typed.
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
                ' do nothing here (handled elsewhere)
            Case Else
                Dim letter As String = btn.Text

                ' Use XOR to handle both shift and caps properly
                If ShiftEnabled Xor CapsEnabled Then
                    letter = letter.ToUpper()
                ElseIf Char.IsLetter(letter, 0) Then
                    letter = letter.ToLower()
                End If

                SendToActive(letter)
        End Select

        ' Reset shift after one keystroke (caps remains active if enabled)
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub


    ''' <summary>
    ''' Replaces any selection or inserts at the caret, then puts the caret just after the inserted
    ''' text; the index is read before Text is reassigned because that assignment can move the
    ''' selection.
    ''' </summary>
    Private Sub SendToActive(text As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim index As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(index, tb.SelectionLength).Insert(index, text)
                tb.SelectionStart = index + text.Length
            Else
                tb.Text = tb.Text.Insert(index, text)
                tb.SelectionStart = index + text.Length
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim combo As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim index As Integer = 0
            ' If reading the combo's SelectionStart throws or gives a negative value, the text is
            ' appended at the end instead.
            Try
                index = combo.SelectionStart
            Catch
                index = combo.Text.Length
            End Try
            If index < 0 Then index = combo.Text.Length

            If combo.SelectionLength > 0 Then
                combo.Text = combo.Text.Remove(index, combo.SelectionLength).Insert(index, text)
                ' A failure to reposition the caret is ignored; the text change has already been
                ' applied.
                Try
                    combo.SelectionStart = index + text.Length
                Catch
                End Try
            Else
                combo.Text = combo.Text.Insert(index, text)
                Try
                    combo.SelectionStart = index + text.Length
                Catch
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected text if there is any, otherwise the one character before the caret;
    ''' with the caret at position 0, nothing changes.
    ''' </summary>
    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim index As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(index, tb.SelectionLength)
                tb.SelectionStart = index
            ElseIf index > 0 Then
                tb.Text = tb.Text.Remove(index - 1, 1)
                tb.SelectionStart = index - 1
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim combo As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim index As Integer = 0
            Try
                index = combo.SelectionStart
            Catch
                index = combo.Text.Length
            End Try
            If index < 0 Then index = combo.Text.Length

            If combo.SelectionLength > 0 Then
                combo.Text = combo.Text.Remove(index, combo.SelectionLength)
                Try
                    combo.SelectionStart = index
                Catch
                End Try
            ElseIf index > 0 Then
                combo.Text = combo.Text.Remove(index - 1, 1)
                Try
                    combo.SelectionStart = index - 1
                Catch
                End Try
            End If
        End If
    End Sub


    Private Sub ShiftButton_Click(sender As Object, e As EventArgs)
        ShiftEnabled = Not ShiftEnabled
        UpdateKeysCase()
    End Sub

    Private Sub CapsButton_Click(sender As Object, e As EventArgs)
        CapsEnabled = Not CapsEnabled
        UpdateKeysCase()
    End Sub

    Private Sub UpdateKeysCase()
        For Each ctrl As Control In KeyBoardPanel.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = CType(ctrl, Button)
                ' Only single-letter buttons are relabelled; digits, symbols and the wide control
                ' keys keep their text.
                If btn.Text.Length = 1 AndAlso Char.IsLetter(btn.Text(0)) Then
                    If ShiftEnabled Xor CapsEnabled Then ' XOR logic
                        btn.Text = btn.Text.ToUpper()
                    Else
                        btn.Text = btn.Text.ToLower()
                    End If
                End If
            End If
        Next
    End Sub


    Private Sub LedgerHead_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form each time it activates, then puts focus in
        ' the name search box.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        SearchText2.Focus()

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Writes the literal "Employee" instead of a selected row's value.
        MainTransaction2.EmployeeTxt.Text = "Employee"
        Me.Close()
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Substring match on LedName; input such as 50% is escaped to 50[%] and becomes the
        ' pattern '%50[%]%'.
        LedgerHeadTblBindingSource.Filter = "LedName Like '%" & EscapeLikeValue(SearchText2.Text) & "%'"

    End Sub

    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                ' Brackets make wildcard and bracket characters literal in a DataView LIKE
                ' pattern, and single quotes are doubled so they cannot end the string literal.
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        ' Nothing happens, and the form stays open, when no row is current, when MainTransaction2
        ' is hidden, or when ChoseLBL holds neither "Main" nor "Grid".
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MainTransaction2.Visible = True Then
            If ChoseLBL.Text = "Main" Then
                ' Cells(0) of the selected ledger row is the value copied back.
                MainTransaction2.EmployeeTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                MainTransaction2.SearchText2.Focus()
                Me.Close()
            End If
            If ChoseLBL.Text = "Grid" Then
                MainTransaction2.EmployeeTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                ' In "Grid" mode, the value also goes into column 10 of the transaction grid's
                ' current row, and the current cell then moves to column 28.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                Me.Close()
            End If

        End If
    End Sub

    Private Sub LedgerHead_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up or Down hands focus to the grid so the arrow keys move its selection; Enter confirms
        ' as OkBtn does.
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            OkBtn_Click(sender, e)
        End If
    End Sub

    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            ' Refills the table with whatever ledger type is typed in the tool strip box,
            ' replacing the "Employee" rows loaded at start; any error is shown in a message box.
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub EmployeeSelection_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        MainTransaction2.Button4.Enabled = True
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Panel1.Visible = False
    End Sub

    Private Sub NumberTxt_TextChanged(sender As Object, e As EventArgs) Handles NumberTxt.TextChanged
        ' Exact match on EmployeePIN, with quotes doubled; it replaces any LedName filter set by
        ' SearchText2, since both write the same Filter property.
        LedgerHeadTblBindingSource.Filter = "EmployeePIN = '" & NumberTxt.Text.Replace("'", "''") & "'"

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Confirms only when the filters leave exactly one row, e.g. after a full PIN narrows the
        ' list to one employee.
        If LedgerHeadTblDataGridView.RowCount = 1 Then
            OkBtn_Click(sender, e)
        End If
    End Sub
End Class
