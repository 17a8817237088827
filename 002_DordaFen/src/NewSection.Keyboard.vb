' 001's on-screen keyboard of NewSection (001_DordaFen/src/NewSection.vb and its designer), brought
' into the built 002 copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class NewSection
    ''' <summary>
    ''' The panel is built in Load rather than by the designer. The same instance is added back
    ''' after the form clears its controls, so its buttons and their handlers are kept.
    ''' </summary>
    Friend WithEvents KeyBoardPanel As Panel

    ''' <summary>
    ''' Shift and Caps combine by Xor: letters are upper case when exactly one of them is on, and
    ''' lower case when both or neither are.
    ''' </summary>
    Private ShiftEnabled As Boolean = False
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' Set only by the Enter and GotFocus handlers of text and combo boxes. Clicking a key button
    ''' therefore leaves it pointing at the last input box, and keys do nothing until some input has
    ''' had focus.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing
    ''' <summary>
    ''' 001's designer put KeyBoardPanel (919 x 277) under the name box and its Load built the keys.
    ''' The 002 layout has no room for it, so the panel goes under the 002 controls and the form
    ''' grows to hold it.
    ''' </summary>
    Private Sub NewSection_Keyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyBoardPanel = New Panel()
        KeyBoardPanel.Name = "KeyBoardPanel"
        KeyBoardPanel.Size = New Size(919, 277)
        KeyBoardPanel.TabIndex = 22424
        ' The panel's Size must be set before PlaceKeyboard, because its Right and Bottom decide
        ' the new ClientSize.
        PlaceKeyboard()
        CreateKeyboard()
        AddHandlerToInputs(Me)
        ' The focus handlers are attached first, so when this box takes focus it becomes the
        ' target of the keys.
        ManufactTxt.Focus()
    End Sub

    Private Sub PlaceKeyboard()
        ' The panel goes below the current client area. For example, with a ClientSize of 600 x
        ' 400 the panel sits at (12, 400), Right is 931 and Bottom is 677. The form then becomes
        ' max(600, 942) x 689, so each call grows the form by 289 from whatever height it has at
        ' that moment.
        KeyBoardPanel.Location = New Point(12, ClientSize.Height)
        ClientSize = New Size(Math.Max(ClientSize.Width, KeyBoardPanel.Right + 11), KeyBoardPanel.Bottom + 12)
        Controls.Add(KeyBoardPanel)
    End Sub

    ''' <summary>
    ''' Save And New rebuilds the form with Controls.Clear and InitializeComponent, which drops the
    ''' panel. Once that click is done, the panel with its keys is put back under the new controls.
    ''' </summary>
    Private Sub NewSection_Keyboard_ControlRemoved(sender As Object, e As ControlEventArgs) Handles Me.ControlRemoved
        ' Controls.Clear is still running when this event fires. BeginInvoke defers the restore
        ' until the current click has finished. It needs a window handle, and a form that is
        ' closing must not take the panel back.
        If e.Control Is KeyBoardPanel AndAlso IsHandleCreated AndAlso Not Disposing AndAlso Not IsDisposed Then
            BeginInvoke(New MethodInvoker(AddressOf RestoreKeyboard))
        End If
    End Sub

    Private Sub RestoreKeyboard()
        ' If the panel already has a parent, for example because an earlier restore ran, nothing
        ' is done. The keys are not rebuilt; the panel still holds its buttons.
        If IsDisposed OrElse KeyBoardPanel.IsDisposed OrElse KeyBoardPanel.Parent IsNot Nothing Then Exit Sub
        PlaceKeyboard()
        ' Controls created anew by InitializeComponent have no focus handlers yet. Attaching them
        ' again to a surviving control only repeats the same assignment.
        AddHandlerToInputs(Me)
    End Sub

    ''' <summary>
    ''' Recurses into every control that has children, so inputs inside panels and group boxes are
    ''' tracked too.
    ''' </summary>
    Private Sub AddHandlerToInputs(parent As Control)
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is TextBox Then
                Dim tb As TextBox = DirectCast(ctrl, TextBox)
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim cb As ComboBox = DirectCast(ctrl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If
            If ctrl.HasChildren Then AddHandlerToInputs(ctrl)
        Next
    End Sub
    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ActiveControlBox = TryCast(sender, Control)
    End Sub
    Private Sub CreateKeyboard()
        ' Removes the buttons from the panel; it does not dispose them.
        KeyBoardPanel.Controls.Clear()

        ' Layouts
        Dim rows As String() = {
            "1 2 3 4 5 6 7 8 9 0 - =",
            "q w e r t y u i o p [ ] \",
            "a s d f g h j k l ; '",
            "z x c v b n m , . /"
        }

        Dim marginW As Integer = KeyBoardPanel.Width
        Dim keyHeight As Integer = 45
        Dim hSpace As Integer = 5
        ' The widest row sets the key width. Here that is the second row, with 13 keys.
        Dim maxKeysInRow = rows.Max(Function(r) r.Split(" "c).Length)

        ' Calculate base width to fill panel with small gap
        Dim keyWidth As Integer = (marginW - 20 - (maxKeysInRow - 1) * hSpace - 20) \ maxKeysInRow

        Dim y As Integer = 10
        For Each row In rows
            Dim x As Integer = 10
            For Each k In row.Split(" "c)
                Dim btn As New Button
                btn.Text = k
                btn.Width = keyWidth
                btn.Height = keyHeight
                btn.Left = x
                btn.Top = y
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Me.BackColor
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)
                x += btn.Width + hSpace
            Next
            ' The rows start at y = 10, 60, 110 and 160. The bottom row starts at 210 and ends at
            ' 255, within the panel's height of 277.
            y += keyHeight + hSpace
        Next

        ' Bottom row generation
        Dim bottomKeys As String() = {"Space", "Caps", "Clear", "Shift", "Backspace"}
        Dim bx As Integer = 10
        For Each k In bottomKeys
            Dim btn As New Button
            btn.Text = k
            btn.Height = keyHeight
            btn.Top = y
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)

            Select Case k
                Case "Space"
                    ' Space is 315 wide and the other bottom keys 126 each, so the row ends at
                    ' 849.
                    btn.Width = keyWidth * 5
                Case Else
                    btn.Width = keyWidth * 2
            End Select

            btn.Left = bx
            bx += btn.Width + hSpace

            AddHandler btn.Click, AddressOf KeyButton_Click
            ' Shift and Caps run KeyButton_Click first, which ignores them, and then their own
            ' toggle.
            If k = "Shift" Then AddHandler btn.Click, AddressOf ShiftButton_Click
            If k = "Caps" Then AddHandler btn.Click, AddressOf CapsButton_Click
            KeyBoardPanel.Controls.Add(btn)
        Next
        y += keyHeight + hSpace

        ' Turns Caps on from its initial off state and upper-cases the letter labels, so the
        ' keyboard starts in capitals.
        CapsButton_Click(Nothing, Nothing)
    End Sub
    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim btn = DirectCast(sender, Button)
        If ActiveControlBox Is Nothing Then Exit Sub

        Select Case btn.Text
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
                PerformBackspaceOnActive()
            Case "Shift", "Caps"
            Case Else
                ' The typed text is the button's label. ToUpper leaves digits and symbols
                ' unchanged, so they are sent as labelled in either state.
                Dim txt As String = btn.Text
                If ShiftEnabled Xor CapsEnabled Then
                    txt = txt.ToUpper()
                Else
                    If Char.IsLetter(txt, 0) Then txt = txt.ToLower()
                End If
                SendToActive(txt)
        End Select
        ' Shift lasts for one single-character key. Named keys such as Space, Clear and Backspace
        ' leave it on.
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub
    ''' <summary>
    ''' The new text replaces the selection, or is inserted at the caret, and the caret moves past
    ''' it. For example, "abc" with the caret at 1 and "X" sent becomes "aXbc" with the caret at 2.
    ''' The start is read before Text is assigned, because that assignment resets the selection.
    ''' </summary>
    Private Sub SendToActive(ByVal text As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = DirectCast(ActiveControlBox, TextBox)
            Dim selStart = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(selStart, tb.SelectionLength).Insert(selStart, text)
                tb.SelectionStart = selStart + text.Length
            Else
                tb.Text = tb.Text.Insert(selStart, text)
                tb.SelectionStart = selStart + text.Length
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = DirectCast(ActiveControlBox, ComboBox)

            Dim selStart As Integer = 0
            ' Reading or setting SelectionStart on a combo box is guarded. If the read fails or
            ' gives a negative value, the text goes at the end.
            Try
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
            If selStart < 0 Then selStart = cb.Text.Length

            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(selStart, cb.SelectionLength).Insert(selStart, text)
                Try
                    cb.SelectionStart = selStart + text.Length
                Catch
                End Try
            Else
                cb.Text = cb.Text.Insert(selStart, text)
                Try
                    cb.SelectionStart = selStart + text.Length
                Catch
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' A selection is deleted as a whole; otherwise the character before the caret is removed. At
    ''' position 0 with no selection nothing changes.
    ''' </summary>
    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = DirectCast(ActiveControlBox, TextBox)
            Dim selStart = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(selStart, tb.SelectionLength)
                tb.SelectionStart = selStart
            ElseIf selStart > 0 Then
                tb.Text = tb.Text.Remove(selStart - 1, 1)
                tb.SelectionStart = selStart - 1
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = DirectCast(ActiveControlBox, ComboBox)

            Dim selStart As Integer = 0
            Try
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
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
        ShiftEnabled = Not ShiftEnabled
        UpdateKeysCase()
    End Sub
    Private Sub CapsButton_Click(sender As Object, e As EventArgs)
        CapsEnabled = Not CapsEnabled
        UpdateKeysCase()
    End Sub
    ''' <summary>
    ''' Only single-letter labels change case; digit, symbol and named keys keep their text.
    ''' </summary>
    Private Sub UpdateKeysCase()
        For Each ctrl As Control In KeyBoardPanel.Controls
            If TypeOf ctrl Is Button Then
                Dim button As Button = DirectCast(ctrl, Button)
                If button.Text.Length = 1 AndAlso Char.IsLetter(button.Text(0)) Then
                    If ShiftEnabled Xor CapsEnabled Then
                        button.Text = button.Text.ToUpper()
                    Else
                        button.Text = button.Text.ToLower()
                    End If
                End If
            End If
        Next
    End Sub
End Class
End Namespace
