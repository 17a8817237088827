' 001's on-screen keyboard of NoteFrm2 (001_DordaFen/src/NoteFrm2.vb and its designer), brought
' into the built 002 copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class NoteFrm2
    ''' <summary>
    ''' Created in the Load handler, not the designer. CreateKeyboard and UpdateKeysCase read its
    ''' size and children, so neither may run before that handler.
    ''' </summary>
    Friend WithEvents KeyBoardPanel As Panel

    ''' <summary>
    ''' One-shot modifier. ShiftButton_Click toggles it, and KeyButton_Click turns it off again
    ''' after the next single-character key.
    ''' </summary>
    Dim ShiftEnabled As Boolean = False
    ''' <summary>
    ''' Only CapsButton_Click toggles it, and no key press resets it. Letters come out upper-case
    ''' when exactly one of this and ShiftEnabled is True.
    ''' </summary>
    Dim CapsEnabled As Boolean = False
    ''' <summary>
    ''' Only Input_GotFocus assigns it, and only for TextBox or ComboBox senders. Clicking a
    ''' keyboard Button takes focus but leaves the last input field as the target.
    ''' </summary>
    Dim ActiveControlBox As Control = Nothing 'ActiveControlBox starts as nothing. It will autopopulate if user clicks on input

    ''' <summary>
    ''' 001's designer docked KeyBoardPanel (997 x 376) at the bottom of a 997-wide form and its Load
    ''' built the keys. The 002 form is smaller, so it grows to 001's width and by the panel's
    ''' height; the hidden ItemNameTxt goes back to 001's place outside the window.
    ''' </summary>
    Private Sub NoteFrm2_Keyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyBoardPanel = New Panel()
        KeyBoardPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        KeyBoardPanel.Name = "KeyBoardPanel"
        KeyBoardPanel.Size = New Size(997, 376)
        KeyBoardPanel.TabIndex = 22421
        ' The width grows only if it is under the 997 pixels the keys need, and the height always
        ' gains the panel's 376 pixels. For example, an 800 x 300 client area becomes 997 x 676.
        ClientSize = New Size(Math.Max(ClientSize.Width, 997), ClientSize.Height + 376)
        ItemNameTxt.Location = New Point(1230, 555)
        ' Added before CreateKeyboard so the panel is already docked when its Width is read. A
        ' client area wider than 997 therefore gives wider keys.
        Controls.Add(KeyBoardPanel)
        CreateKeyboard()
        ' Runs after the keys exist. The recursion also walks KeyBoardPanel, but its Buttons get
        ' no focus handlers.
        AddHandlerToInputs(Me)
        ' Comes after the handlers are attached, so if NotesTxt takes focus here it is recorded as
        ' ActiveControlBox.
        NotesTxt.Focus()
    End Sub

    'Securing The Focus Of The Cursor
    Private Sub AddHandlerToInputs(ByVal parent As Control)
        ' Recursing through every control with children also wires inputs nested in panels or
        ' group boxes. Only controls present when this runs are covered.
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is TextBox Then
                Dim tb = DirectCast(ctrl, TextBox)
                ' Enter and GotFocus lead to the same handler. Either one is enough, and a repeat
                ' just reassigns the same control.
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim cb = DirectCast(ctrl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If

            If ctrl.HasChildren Then
                AddHandlerToInputs(ctrl)
            End If
        Next
    End Sub

    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ' TryCast leaves it Nothing for a non-Control sender, and KeyButton_Click then ignores
        ' every key.
        ActiveControlBox = TryCast(sender, Control)
    End Sub
    Private Sub CreateKeyboard()
        ' Removes earlier buttons so a repeated call does not stack a second set of keys on the
        ' panel.
        KeyBoardPanel.Controls.Clear()

        'A Grid/Table format of the Keys
        Dim rows() As String = {
            "1 2 3 4 5 6 7 8 9 0 - =",
            "q w e r t y u i o p [ ] \",
            "a s d f g h j k l ; '",
            "z x c v b n m , . /"
        }

        Dim panelWidth As Integer = KeyBoardPanel.Width
        Dim keyHeight As Integer = 45
        Dim gap As Integer = 5

        'Calculate Max Keys where a row is longest
        Dim maxKeys As Integer = rows.Max(Function(r) r.Split(" "c).Length)
        ' Takes a 20-pixel margin off each side plus 12 gaps of 5. With a 997-pixel panel: 997 -
        ' 20 - 60 - 20 = 897.
        Dim availableWidth As Integer = panelWidth - 20 - (maxKeys - 1) * gap - 20
        ' Integer division gives 897 \ 13 = 69 pixels per key, so the 13-key row ends at 10 + 12 x
        ' 74 + 69 = 967.
        Dim keyWidth As Integer = availableWidth \ maxKeys

        ' Rows step by 50 (45 + 5), so the four character rows sit at 10, 60, 110 and 160, and top
        ' ends at 210.
        Dim top As Integer = 10
        For Each row In rows
            Dim left As Integer = 10
            For Each key In row.Split(" "c)
                Dim btn As New Button()
                btn.Text = key
                btn.Width = keyWidth
                btn.Height = keyHeight
                btn.Left = left
                btn.Top = top
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Me.BackColor
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)

                ' Every character key shares KeyButton_Click, which reads the button's current
                ' Text. Relabelling by UpdateKeysCase therefore also changes what is typed.
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)

                left += btn.Width + gap
            Next
            top += keyHeight + gap
        Next

        '=================================================================================================
        'Control Keys (Ibaba ng Keyboard)
        '=================================================================================================
        Dim specialKeys() As String = {"Space", "Caps", "Clear", "Shift", "Backspace"}
        Dim left2 As Integer = 10
        For Each key In specialKeys
            Dim btn As New Button()
            btn.Text = key
            btn.Height = keyHeight
            btn.Top = top

            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)

            If key = "Space" Then
                ' Space is five key widths (345 at 69) and the others two (138), so this row spans
                ' 10 to 927 at top 210.
                btn.Width = keyWidth * 5
            Else
                btn.Width = keyWidth * 2
            End If
            btn.Left = left2
            left2 += btn.Width + gap

            ' Added first, so on Shift and Caps this handler runs and exits before the toggle
            ' handler. The toggle still happens when ActiveControlBox is Nothing.
            AddHandler btn.Click, AddressOf KeyButton_Click
            If key = "Shift" Then
                AddHandler btn.Click, AddressOf ShiftButton_Click
            End If
            If key = "Caps" Then
                AddHandler btn.Click, AddressOf CapsButton_Click
            End If
            KeyBoardPanel.Controls.Add(btn)
        Next
        top += keyHeight + gap

        '=================================================================================================
        'OTHER SYMBOLS KEYS
        '=================================================================================================
        Dim symbols() As String = {
            "~", "!", "@", "#", "$", "%", "^", "&", "*", "(", ")", "_", "+", "{", "}", "|", ":", """", "<", ">", "?"
        }

        Dim left3 As Integer = 10
        ' Wraps the symbols into as many columns as fit. (997 - 20) \ 74 = 13, so the 21 symbols
        ' fill 13 keys at top 260 and 8 at top 310, ending at 355 inside the 376-pixel panel.
        Dim maxCols As Integer = Math.Max(1, (panelWidth - 20) \ (keyWidth + gap))
        Dim colIndex As Integer = 0
        For Each sym In symbols
            Dim btn As New Button()
            btn.Text = sym
            btn.Width = keyWidth
            btn.Height = keyHeight
            ' colIndex Mod maxCols picks the column and colIndex \ maxCols the row. For example,
            ' index 13 starts the second row at left 10.
            btn.Left = left3 + (keyWidth + gap) * (colIndex Mod maxCols)
            btn.Top = top + (keyHeight + gap) * (colIndex \ maxCols)
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            AddHandler btn.Click, AddressOf KeyButton_Click
            KeyBoardPanel.Controls.Add(btn)
            colIndex += 1
        Next

    End Sub
    'Kapag may Kinilingan na Key na pede na i-pasok sa Textbox
    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim b = CType(sender, Button)
        ' With no recorded input, nothing is typed.
        If ActiveControlBox Is Nothing Then Exit Sub

        Select Case b.Text
            Case "Space"
                SendToActive(" ")

            Case "Clear"
                If TypeOf ActiveControlBox Is TextBox Then
                    DirectCast(ActiveControlBox, TextBox).Clear()
                ElseIf TypeOf ActiveControlBox Is ComboBox Then
                    DirectCast(ActiveControlBox, ComboBox).Text = ""
                End If

            Case "Enter"
                SendToActive(Environment.NewLine)

            Case "Backspace"
                ' remove last char
                PerformBackspaceOnActive()

            ' Leaves before the Shift reset below, so pressing Shift does not cancel itself.
            Case "Shift", "Caps"
                Exit Sub

            Case Else
                Dim t As String = b.Text
                ' Exactly one of Shift and Caps gives upper case; both or neither give lower, so
                ' Caps plus Shift sends "a". ToUpper leaves digits and symbols unchanged.
                If (ShiftEnabled Xor CapsEnabled) Then
                    t = t.ToUpper()
                Else
                    If Char.IsLetter(t, 0) Then t = t.ToLower()
                End If
                SendToActive(t)
        End Select

        ' Only single-character keys end a Shift. Space, Clear and Backspace have longer labels
        ' and leave it on.
        If ShiftEnabled AndAlso b.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If

    End Sub
    'Bagong Text Visual
    Private Sub SendToActive(text As String)
        ' Setting Text resets the caret, so the start position is saved first and the caret is put
        ' back after the inserted text.
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb = CType(ActiveControlBox, TextBox)
            Dim s = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                ' Replaces the selection. "abc" with "b" selected and "X" pressed becomes "aXc"
                ' with the caret at 2.
                tb.Text = tb.Text.Remove(s, tb.SelectionLength).Insert(s, text)
                tb.SelectionStart = s + text.Length
            Else
                tb.Text = tb.Text.Insert(s, text)
                tb.SelectionStart = s + text.Length
            End If

        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb = CType(ActiveControlBox, ComboBox)
            Dim selStart As Integer = 0
            ' If reading SelectionStart throws or gives a negative value, the text is appended at
            ' the end instead.
            Try
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
            If selStart < 0 Then selStart = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(selStart, cb.SelectionLength).Insert(selStart, text)
                ' A failure to move the caret is swallowed, and the inserted text stays.
                Try : cb.SelectionStart = selStart + text.Length : Catch : End Try
            Else
                cb.Text = cb.Text.Insert(selStart, text)
                Try : cb.SelectionStart = selStart + text.Length : Catch : End Try
            End If
        End If
    End Sub
    'Pag Backspace
    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb = CType(ActiveControlBox, TextBox)
            Dim s = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                ' A selection is deleted without removing a further character, and the caret stays
                ' where the selection began.
                tb.Text = tb.Text.Remove(s, tb.SelectionLength)
                tb.SelectionStart = s
            ElseIf s > 0 Then
                tb.Text = tb.Text.Remove(s - 1, 1)
                tb.SelectionStart = s - 1
            End If

        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb = CType(ActiveControlBox, ComboBox)
            Dim selStart As Integer = 0
            Try
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
            ' A failed or negative read counts as the end of the text, so the last character is
            ' removed.
            If selStart < 0 Then selStart = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(selStart, cb.SelectionLength)
                Try : cb.SelectionStart = selStart : Catch : End Try
            ElseIf selStart > 0 Then
                cb.Text = cb.Text.Remove(selStart - 1, 1)
                Try : cb.SelectionStart = selStart - 1 : Catch : End Try
            End If
        End If
    End Sub
    Private Sub ShiftButton_Click(sender As Object, e As EventArgs)
        ' Relabels at once, so the letter keys show the case the next press will send.
        ShiftEnabled = Not ShiftEnabled
        UpdateKeysCase()
    End Sub
    Private Sub CapsButton_Click(sender As Object, e As EventArgs)
        CapsEnabled = Not CapsEnabled
        UpdateKeysCase()
    End Sub
    Private Sub UpdateKeysCase()
        For Each c As Control In KeyBoardPanel.Controls
            If TypeOf c Is Button Then
                Dim b = CType(c, Button)
                ' Only one-character letter labels change. "Caps", "Shift" and symbol keys keep
                ' their text.
                If b.Text.Length = 1 AndAlso Char.IsLetter(b.Text(0)) Then
                    If ShiftEnabled Xor CapsEnabled Then
                        b.Text = b.Text.ToUpper()
                    Else
                        b.Text = b.Text.ToLower()
                    End If
                End If
            End If
        Next
    End Sub
End Class
End Namespace
