' 001's on-screen keyboard and title-label drag of PartySelection (001_DordaFen/src/PartySelection.vb
' and its designer), brought into the built 002 copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class PartySelection
    ''' <summary>
    ''' Created in the Load handler. CreateKeyboard and UpdateKeysCase read it, so they need that
    ''' handler to have run first.
    ''' </summary>
    Friend WithEvents KeyBoardPanel As Panel

#Region "On Screen keyboard"

    ' === SOFT KEYBOARD ===

    Private ShiftEnabled As Boolean = False
    ''' <summary>
    ''' CreateKeyboard toggles it once itself, so after Load it is True and letters start
    ''' upper-case.
    ''' </summary>
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' Set only by Input_GotFocus, for TextBox or ComboBox senders. Clicking a keyboard Button
    ''' leaves it unchanged, so keys go to the last input field.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing

#End Region
    ''' <summary>
    ''' True between a MouseDown and MouseUp on MoveLbl. MouseMove moves the form only while it is
    ''' set.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then

            ' Keeps the grab offset. With Left 100 and the cursor at 150 on MouseDown, mousex is
            ' 50, and moving the cursor to 300 puts Left at 250.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen cursor position minus the form's position gives the point on the form that was
        ' grabbed.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' 001's designer put KeyBoardPanel (567 x 517) beside the party grid and its Load built the
    ''' keys. The 002 layout has no room for it, so the panel goes to the right of the 002 controls
    ''' and the form grows to hold it.
    ''' </summary>
    Private Sub PartySelection_Keyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyBoardPanel = New Panel()
        ' Starts at the current right edge of the client area, beyond the existing controls, 12
        ' pixels from the top.
        KeyBoardPanel.Location = New Point(ClientSize.Width, 12)
        KeyBoardPanel.Name = "KeyBoardPanel"
        KeyBoardPanel.Size = New Size(567, 517)
        KeyBoardPanel.TabIndex = 22427
        ' Width becomes the panel's right edge plus 12, and height at least 12 + 517 + 17 = 546.
        ' For example, a 400 x 300 client area becomes 979 x 546.
        ClientSize = New Size(KeyBoardPanel.Right + 12, Math.Max(ClientSize.Height, KeyBoardPanel.Bottom + 17))
        ' Not docked, so the panel keeps the 567-pixel width that CreateKeyboard uses.
        Controls.Add(KeyBoardPanel)
        CreateKeyboard()
        ' Runs after the keys exist. The recursion reaches KeyBoardPanel too, but Buttons get no
        ' focus handlers.
        AddHandlerToInputs(Me)
    End Sub
    Private Sub AddHandlerToInputs(parent As Control)
        ' Recursion wires inputs nested in containers. Only controls present when this runs are
        ' covered.
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBox Then
                Dim tb As TextBox = CType(ctl, TextBox)
                ' Enter and GotFocus both record the control, and either one is enough.
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctl Is ComboBox Then
                Dim cb As ComboBox = CType(ctl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If

            If ctl.HasChildren Then
                AddHandlerToInputs(ctl)
            End If
        Next
    End Sub
    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ' A non-Control sender leaves it Nothing, and KeyButton_Click then ignores keys.
        ActiveControlBox = TryCast(sender, Control)
    End Sub

#Region "On Screen keyboard"


    Private Sub CreateKeyboard()
        ' Removes an earlier set of buttons so a repeated call does not stack keys.
        KeyBoardPanel.Controls.Clear()

        ' Six keys per row fit the narrow panel; the last row holds four.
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

        Dim maxKeysInRow As Integer = rows.Max(Function(r) r.Split(" "c).Length)
        ' (567 - 20 - 25 - 20) \ 6 = 502 \ 6 = 83 pixels, so a full row runs from 10 to 533.
        Dim keyWidth As Integer = (panelWidth - 20 - (maxKeysInRow - 1) * spacing - 20) \ maxKeysInRow

        ' Eight rows at 50-pixel steps take tops 10 to 360, leaving rowTop at 410 for the bottom
        ' row.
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
                ' All character keys share KeyButton_Click, which types the button's current Text.
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)
                keyLeft += btn.Width + spacing
            Next
            rowTop += keyHeight + spacing
        Next

        ' Bottom row with Caps and Shift
        Dim bottomKeys As String() = {"Space", "Caps", "Clear", "Shift", "Backspace"}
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
                ' CInt rounds half to even, so 83 x 1.5 = 124.5 gives 124. With 83 for the other
                ' three keys, the row runs from 10 to 527 at top 410.
                btn.Width = CInt(keyWidth * 1.5)
            ElseIf key = "Backspace" Then
                btn.Width = CInt(keyWidth * 1.5)
            Else
                btn.Width = keyWidth * 1
            End If
            btn.Left = leftBottom
            leftBottom += btn.Width + spacing
            ' Added before the Shift and Caps handlers, so it runs first on those buttons and
            ' types nothing for them.
            AddHandler btn.Click, AddressOf KeyButton_Click
            If key = "Shift" Then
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

    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        ' Without a recorded input no key types, though Shift and Caps still toggle through their
        ' own handlers.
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
            ' Falls through to the Shift check below, whose length test is False for these labels,
            ' so Shift does not cancel itself.
            Case "Shift", "Caps"
                ' No actual character to insert - handled via button click flags
            Case Else
                Dim charToSend As String = btn.Text
                ' Exactly one of Shift or Caps gives upper case. At startup Caps is on, so "a"
                ' sends "A". ToUpper leaves digits and symbols unchanged.
                If ShiftEnabled Xor CapsEnabled Then
                    charToSend = charToSend.ToUpper()
                ElseIf Char.IsLetter(charToSend(0)) Then
                    charToSend = charToSend.ToLower()
                End If
                SendToActive(charToSend)
        End Select

        ' Reset Shift after a single keypress ONLY
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub

    Private Sub SendToActive(inputText As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            ' Setting Text resets the caret, so the insert point is saved. "ab" with the caret at
            ' 1 and "X" pressed gives "aXb" with the caret at 2.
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
            ' If SelectionStart throws or is negative, the input is appended at the end of the
            ' text.
            Try
                insertIndex = cb.SelectionStart
            Catch
                insertIndex = cb.Text.Length
            End Try
            If insertIndex < 0 Then insertIndex = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(insertIndex, cb.SelectionLength).Insert(insertIndex, inputText)
                ' A failure to place the caret is ignored, and the new text remains.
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

    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim selStart As Integer = tb.SelectionStart
            ' A selection is removed alone, with the caret left at its start.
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
            ' A failed or negative read counts as the end of the text, so the last character is
            ' removed.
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


    Private Sub ShiftButton_Click(sender As Object, e As EventArgs)
        ' Relabels at once, so the keys show the case of the next press.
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
                ' Only one-letter labels change. "Caps", "Shift" and symbols keep their text.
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

End Class
End Namespace
