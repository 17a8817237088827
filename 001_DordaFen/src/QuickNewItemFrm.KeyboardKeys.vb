' On-screen keyboard for the form: key buttons write into whichever TextBox or ComboBox
' ActiveControlBox points to, inserting at the caret or replacing the current selection.
' KeyButton_Click handles the named keys itself and sends any other caption as text, cased by the
' shared ShiftEnabled and CapsEnabled flags. The Shift and Caps buttons toggle those flags and
' call UpdateKeysCase, so the letter captions match the case that will be typed. Shift lasts for
' one key: after any one-character key it is cleared and the captions are refreshed.
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)

        ' With no target box every press is ignored, and this return also skips the Shift reset at
        ' the end.
        If ActiveControlBox Is Nothing Then Return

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
            Case "Shift", "Caps" ' handled separately
                ' Do nothing here
            Case Else
                Dim key As String = btn.Text
                ' Xor lets Shift invert Caps. With Caps on and Shift off, "a" becomes "A". With
                ' both on, it stays "a". Non-letters pass through unchanged.
                If ShiftEnabled Xor CapsEnabled Then
                    key = key.ToUpper()
                ElseIf Char.IsLetter(key, 0) Then
                    key = key.ToLower()
                End If
                SendToActive(key)
        End Select

        ' Reset shift after single use
        If ShiftEnabled AndAlso btn.Text.Length = 1 Then
            ' Multi-character keys such as "Space" or "Backspace" leave Shift set, so only a typed
            ' character uses it up.
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub

    Private Sub SendToActive(text As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim pos As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                ' The selection is removed first, then the text is inserted at its start. For
                ' example, "hello" with "ell" selected (start 1, length 3) and "a" typed gives
                ' "hao" with the caret at 2.
                tb.Text = tb.Text.Remove(pos, tb.SelectionLength).Insert(pos, text)
                ' The caret is set explicitly because the whole Text value has just been replaced.
                tb.SelectionStart = pos + text.Length
            Else
                tb.Text = tb.Text.Insert(pos, text)
                tb.SelectionStart = pos + text.Length
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim pos As Integer = 0
            ' If reading the caret throws, or gives a negative value below, the text is appended
            ' at the end.
            Try
                pos = cb.SelectionStart
            Catch ex As Exception
                pos = cb.Text.Length
            End Try
            If pos < 0 Then pos = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(pos, cb.SelectionLength).Insert(pos, text)
                ' A failure to move the caret is ignored, since the text has already been updated.
                Try
                    cb.SelectionStart = pos + text.Length
                Catch ex As Exception
                End Try
            Else
                cb.Text = cb.Text.Insert(pos, text)
                Try
                    cb.SelectionStart = pos + text.Length
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb As TextBox = CType(ActiveControlBox, TextBox)
            Dim pos As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(pos, tb.SelectionLength)
                tb.SelectionStart = pos
            ElseIf pos > 0 Then
                ' With no selection, the character before the caret is removed. "abc" with the
                ' caret at 2 becomes "ac" with the caret at 1. At position 0 nothing changes.
                tb.Text = tb.Text.Remove(pos - 1, 1)
                tb.SelectionStart = pos - 1
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb As ComboBox = CType(ActiveControlBox, ComboBox)
            Dim pos As Integer = 0
            Try
                pos = cb.SelectionStart
            Catch ex As Exception
                pos = cb.Text.Length
            End Try
            ' The same end-of-text fallback as in SendToActive applies when the caret position
            ' cannot be read.
            If pos < 0 Then pos = cb.Text.Length
            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(pos, cb.SelectionLength)
                Try
                    cb.SelectionStart = pos
                Catch ex As Exception
                End Try
            ElseIf pos > 0 Then
                cb.Text = cb.Text.Remove(pos - 1, 1)
                Try
                    cb.SelectionStart = pos - 1
                Catch ex As Exception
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
                ' Only one-letter captions are recased, so digits and labels like "Space" keep
                ' their text.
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

End Class
