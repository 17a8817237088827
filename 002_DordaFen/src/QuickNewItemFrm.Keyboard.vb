' 001's on-screen keyboard of QuickNewItemFrm, brought into the built 002 copy as a piece of the
' partial class. Its keys are handled by QuickNewItemFrm.KeyboardKeys.vb; 001 declares the panel and these
' fields (001_DordaFen/src/QuickNewItemFrm.vb, .OlderConstructor.vb and the designer) but holds no code that builds
' the keys, so CreateKeyboard, AddHandlerToInputs and Input_GotFocus are 001's NewSection copies.
Namespace Global.DordaFen
Partial Class QuickNewItemFrm
    Private ShiftEnabled As Boolean = False
    Private CapsEnabled As Boolean = False
    Friend WithEvents KeyBoardPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' This stays Nothing until it is first assigned. Code that reads it must allow for Nothing.
    ''' </summary>
    Dim ActiveControlBox As Windows.Forms.Control

    ''' <summary>
    ''' 001's designer put KeyBoardPanel (962 x 359) under the item fields and its Load built the keys.
    ''' The 002 layout has no room for it, so the panel goes under the 002 controls and the form
    ''' grows to hold it.
    ''' </summary>
    Private Sub QuickNewItemFrm_Keyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyBoardPanel = New Panel()
        KeyBoardPanel.Name = "KeyBoardPanel"
        KeyBoardPanel.Size = New Size(962, 359)
        KeyBoardPanel.TabIndex = 22422
        PlaceKeyboard()
        CreateKeyboard()
        AddHandlerToInputs(Me)
    End Sub

    Private Sub PlaceKeyboard()
        KeyBoardPanel.Location = New Point(10, ClientSize.Height)
        ClientSize = New Size(Math.Max(ClientSize.Width, KeyBoardPanel.Right + 9), KeyBoardPanel.Bottom + 12)
        Controls.Add(KeyBoardPanel)
    End Sub

    ''' <summary>
    ''' Save And New rebuilds the form with Controls.Clear and InitializeComponent, which drops the
    ''' panel. Once that click is done, the panel with its keys is put back under the new controls.
    ''' </summary>
    Private Sub QuickNewItemFrm_Keyboard_ControlRemoved(sender As Object, e As ControlEventArgs) Handles Me.ControlRemoved
        If e.Control Is KeyBoardPanel AndAlso IsHandleCreated AndAlso Not Disposing AndAlso Not IsDisposed Then
            BeginInvoke(New MethodInvoker(AddressOf RestoreKeyboard))
        End If
    End Sub

    Private Sub RestoreKeyboard()
        If IsDisposed OrElse KeyBoardPanel.IsDisposed OrElse KeyBoardPanel.Parent IsNot Nothing Then Exit Sub
        PlaceKeyboard()
        AddHandlerToInputs(Me)
    End Sub

    Private Sub AddHandlerToInputs(parent As Control)
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is TextBox Then
                Dim tb As TextBox = DirectCast(ctrl, TextBox)
                ' Both Enter and GotFocus are wired, so either event marks the control as the
                ' keyboard target.
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim cb As ComboBox = DirectCast(ctrl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If
            ' Recurses so inputs inside panels or other containers are tracked too.
            If ctrl.HasChildren Then AddHandlerToInputs(ctrl)
        Next
    End Sub
    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ActiveControlBox = TryCast(sender, Control)
    End Sub
    Private Sub CreateKeyboard()
        ' Clearing first keeps a rebuild from stacking duplicate keys.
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
                    ' Space is 5 key widths and the rest are 2. At width 63 the bottom row spans
                    ' 315 + 4*126 + 20 = 839px.
                    btn.Width = keyWidth * 5
                Case Else
                    btn.Width = keyWidth * 2
            End Select

            btn.Left = bx
            bx += btn.Width + hSpace

            AddHandler btn.Click, AddressOf KeyButton_Click
            ' Handlers run in the order added. KeyButton_Click ignores Shift and Caps, and these
            ' handlers do the toggling.
            If k = "Shift" Then AddHandler btn.Click, AddressOf ShiftButton_Click
            If k = "Caps" Then AddHandler btn.Click, AddressOf CapsButton_Click
            KeyBoardPanel.Controls.Add(btn)
        Next
        y += keyHeight + hSpace

        ' CapsEnabled starts False, so this call turns Caps on and the keyboard opens with
        ' upper-case letters.
        CapsButton_Click(Nothing, Nothing)
    End Sub
End Class
End Namespace
