' A form for entering a new section name, with an on-screen keyboard and a label that drags the
' borderless window. At load it builds the keyboard buttons and hooks every TextBox and ComboBox,
' so ActiveControlBox always holds the input that last got focus. Key clicks write into that
' input, and the Shift and Caps flags decide the case. Save rejects a name with a leading or
' trailing space, looks it up, rejects a duplicate and then an empty name, inserts it, and then
' reloads the section list of the first visible caller form before closing.
Imports System.Data.SqlClient

Public Class NewSection
#Region "Drag"
    ''' <summary>
    ''' The form follows the cursor minus the grip offset saved at mouse down. For example, with
    ''' Left 100 and the cursor at X 130, mousex is 30, so moving the cursor to X 200 puts Left at
    ''' 170.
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
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
drag = False
        Me.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Shift is one-shot and is cleared after the next single-character key, while Caps stays on
    ''' until it is clicked again. The letter case is uppercase when exactly one of the two is on.
    ''' </summary>
    Private ShiftEnabled As Boolean = False
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' Stays Nothing until a hooked input gains focus, and key clicks are ignored while it is
    ''' Nothing.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing
    Private Sub NewSection_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The order matters: the buttons exist first, then the inputs are hooked, and the Focus
        ' call then fires the handler that sets ActiveControlBox. Without the hooks in place, the
        ' first key presses would go nowhere.
        CreateKeyboard()
        AddHandlerToInputs(Me)
        ManufactTxt.Focus()
    End Sub

    ''' <summary>
    ''' Recurses into every container through HasChildren, so inputs inside panels are hooked too.
    ''' Enter and GotFocus both only set the same field, so it does no harm when both fire.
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
        ' The longest layout row is the second one, with 13 keys, so this gives 13.
        Dim maxKeysInRow = rows.Max(Function(r) r.Split(" "c).Length)

        ' Calculate base width to fill panel with small gap
        Dim keyWidth As Integer = (marginW - 20 - (maxKeysInRow - 1) * hSpace - 20) \ maxKeysInRow

        ' Each row starts at x 10 and moves down by 50 (45 plus the 5 gap), so the bottom row
        ' lands at y 210.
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
                    ' Space is five key widths and the other bottom keys are two. With keyWidth 53
                    ' the bottom row runs from x 10 to x 719.
                    btn.Width = keyWidth * 5
                Case Else
                    btn.Width = keyWidth * 2
            End Select

            btn.Left = bx
            bx += btn.Width + hSpace

            AddHandler btn.Click, AddressOf KeyButton_Click
            ' Shift and Caps keep the KeyButton_Click handler as well. It was added first, so it
            ' runs first and does nothing for them, and their label length (above 1) keeps it from
            ' clearing Shift before the toggle runs.
            If k = "Shift" Then AddHandler btn.Click, AddressOf ShiftButton_Click
            If k = "Caps" Then AddHandler btn.Click, AddressOf CapsButton_Click
            KeyBoardPanel.Controls.Add(btn)
        Next
        y += keyHeight + hSpace

        ' The labels are created lowercase and CapsEnabled starts False, so this toggle starts the
        ' keyboard in caps mode with uppercase letter labels.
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
                Dim txt As String = btn.Text
                ' The case is worked out again from the flags rather than taken from the label.
                ' Symbols and digits are not changed by ToUpper, and in the Else branch only
                ' letters are lowered.
                If ShiftEnabled Xor CapsEnabled Then
                    txt = txt.ToUpper()
                Else
                    If Char.IsLetter(txt, 0) Then txt = txt.ToLower()
                End If
                SendToActive(txt)
        End Select
        ' Only single-character keys use up a pending Shift, so Space, Clear and Backspace leave
        ' it set.
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub
    ''' <summary>
    ''' Replaces any selection, or else inserts at the caret, and puts the caret after the new text.
    ''' For example, "abcd" with selection start 1 and length 2, given "X", becomes "aXd" with the
    ''' caret at 2. selStart is read before Text is assigned because the assignment resets the
    ''' selection.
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
            Try
                ' If the ComboBox throws on reading SelectionStart, or reports a negative one, the
                ' text is added at the end instead.
                selStart = cb.SelectionStart
            Catch
                selStart = cb.Text.Length
            End Try
            If selStart < 0 Then selStart = cb.Text.Length

            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(selStart, cb.SelectionLength).Insert(selStart, text)
                ' If setting the caret back fails, the error is ignored and the text change stays.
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
    ''' A selection is deleted as a whole. Otherwise the character before the caret is removed, for
    ''' example "abc" with the caret at 2 becomes "ac" with the caret at 1. With the caret at 0
    ''' nothing changes.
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
    ''' Only the labels that are a single letter are changed. Digits, symbols and the named bottom
    ''' keys keep their text.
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
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub NewSection_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Sizes the shape to the whole form from the origin each time the form is activated, so it
        ' follows any change in size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim del As String = ManufactTxt.Text
        ' Only the first and last characters are checked, so a space inside the name is allowed.
        ' An empty name passes this check and is caught later, after the lookup.
        Dim SepChar1 As String = Strings.Left(del, 1)
        Dim del2 As String = ManufactTxt.Text
        Dim SepChar2 As String = Strings.Right(del2, 1)

        If SepChar1 = " " Or SepChar2 = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        Else
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()

            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            ' The query runs once here through ExecuteNonQuery and again through ExecuteReader,
            ' and only the reader's first row is used.
            cmd2.CommandText = "Select SectionName FROM SectionsTBL WHERE SectionName = @SectionName"
            cmd2.Parameters.Add("@SectionName", SqlDbType.VarChar).Value = ManufactTxt.Text
            cmd2.ExecuteNonQuery()
            Dim dta = cmd2.ExecuteReader()
            Dim Results As String = Nothing
            If dta.Read Then
                Results = dta.Item(0).ToString()
            End If
            con2.Close()
            ' Results is set only when a row matched the parameter, and the text comparison is
            ' done in VB against the stored value.
            If Results IsNot Nothing AndAlso ManufactTxt.Text = Results Then
                MsgForm.MsgLabel.Text = "Section already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
                Exit Sub
            Else
                If ManufactTxt.Text = "" Then
                    MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    Exit Sub
                Else
                    ' The insert uses MdiMainFrm's connection string, while the lookup and the
                    ' list reloads use Form1's.
                    Dim con21 As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                    Dim cmd21 As New SqlCommand("insert into SectionsTBL
(SectionName)
values(
@SSectionName)", con21)

                    cmd21.Parameters.Add("@SSectionName", SqlDbType.VarChar).Value = ManufactTxt.Text

                    If con21.State = ConnectionState.Open Then
                        con21.Close()
                    End If
                    con21.Open()
                    Dim i As Integer = cmd21.ExecuteNonQuery()
                    ' One affected row means success. Any other count shows "Error", but the
                    ' method still goes on to refresh the caller and close.
                    If i = 1 Then

                    Else
                        MsgForm.MsgLabel.Text = "Error"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                    con21.Close()
                    ' The callers are checked in a fixed order and only the first visible one is
                    ' reloaded and given the new name, because each branch closes this form and
                    ' exits. If none is visible, the form just closes.
                    If NewItemFrm.Visible = True Then
                        NewItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.SectionsTBLTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.SectionsTBL)
                        NewItemFrm.SectionCmb.Text = ManufactTxt.Text
                        Me.Close()
                        Exit Sub
                    End If

                    If QuickNewItemFrm.Visible = True Then
                        QuickNewItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        QuickNewItemFrm.SectionsTBLTableAdapter.Fill(QuickNewItemFrm.DordaFenDBDataSet.SectionsTBL)
                        QuickNewItemFrm.SectionCmb.Text = ManufactTxt.Text
                        Me.Close()
                        Exit Sub
                    End If

                    If EditItemFrm.Visible = True Then
                        EditItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.SectionsTBLTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.SectionsTBL)
                        EditItemFrm.SectionCmb.Text = ManufactTxt.Text
                        Me.Close()
                        Exit Sub
                    End If

                    If NewProperty.Visible = True Then
                        NewProperty.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.SectionsTBLTableAdapter.Fill(NewProperty.DordaFenDBDataSet.SectionsTBL)
                        NewProperty.SectionCmb.Text = ManufactTxt.Text
                        Me.Close()
                        Exit Sub
                    Else
                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ManufactTxt_TextChanged(sender As Object, e As EventArgs) Handles ManufactTxt.TextChanged
        ' Strips quote marks and the characters ! % * and ` as they are typed, then moves the
        ' caret back by the number removed. For example, "ab'c" with the caret at 3 becomes "abc"
        ' with the caret at 2.
        Dim caret As Integer = ManufactTxt.SelectionStart
        Dim lengthBefore As Integer = ManufactTxt.Text.Length
        ManufactTxt.Text = ManufactTxt.Text.Replace("""", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("'", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("!", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("%", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("*", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("`", "")
        ManufactTxt.SelectionStart = Math.Max(0, caret - (lengthBefore - ManufactTxt.Text.Length))
    End Sub

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' con2 lasts as long as the form and is reopened on each save. cmd2 is replaced by a new
    ''' command from CreateCommand each time, so parameters do not pile up between saves.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' True only between mouse down and mouse up on MoveLbl.
    ''' </summary>
    Dim drag As Boolean

    ''' <summary>
    ''' The cursor's offset from the form's top-left corner, taken at mouse down.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class
