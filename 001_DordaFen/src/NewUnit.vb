' Lets the user add a unit of measurement to UnitTbl, with an on-screen keyboard for touch entry.
' Load fills the unit grid, reads the user's "new" permission into pernewtxt and builds the
' keyboard. Focus events on every TextBox and ComboBox record the target box, and keyboard clicks
' edit that box. PermissionTimer then closes the form if the permission reads "Block". Typing in
' UnitNewText filters the list of units; SaveAndNew checks the name, inserts it, refreshes the
' first visible calling form's unit list and closes.
Imports System.Data.SqlClient

Public Class NewUnit
    'For KeyBoard Part Start
    Private ShiftEnabled As Boolean = False
    ''' <summary>
    ''' Starts False, but CreateKeyboard ends by calling CapsButton_Click, so the keyboard actually
    ''' opens in caps.
    ''' </summary>
    Private CapsEnabled As Boolean = False
    ''' <summary>
    ''' The last TextBox or ComboBox that got focus. Keyboard buttons never update it, so clicking a
    ''' key leaves the typing target unchanged. Key clicks do nothing while it is Nothing.
    ''' </summary>
    Private ActiveControlBox As Control = Nothing
    '################### KeyBoard Coding End######################

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' Used by SaveAndNew for the duplicate-name lookup.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ''' <summary>
    ''' Used by Load for the permission lookup.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand


    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, captured on
    ''' MouseDown. Example: cursor X 500 with Left 400 gives mousex 100; moving the cursor to 600
    ''' sets Left to 500.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub


    Private Sub NewUnit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every lookup here takes its connection string from Form1.DTConText, except the insert in
        ' SaveAndNew, which uses MdiMainFrm.DTConText.
        Me.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)

        'For PermissionTimer PNew Start
        con21.ConnectionString = Form1.DTConText.Text
        ' Closing first keeps Open from throwing if the field connection is still open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Looks up the current user's PNew flag for this voucher. If no row comes back, pernewtxt
        ' keeps its designer text and the timer check does not block.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Of Measurement'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        If DR21.Read Then
            pernewtxt.Text = DR21.Item(0).ToString
        End If
        con21.Close()
        'For PermissionTimer PNew End

        'keyboard strip Start
        CreateKeyboard()
        AddHandlerToInputs(Me)
        'keyboard strip End
    End Sub

    'keyboard strip Start
    Private Sub AddHandlerToInputs(parent As Control)
        ' Recurses through containers so boxes nested in panels or group boxes are tracked too.
        ' Both Enter and GotFocus only assign the field, so firing twice is harmless.
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBox Then
                Dim tb = DirectCast(ctl, TextBox)
                AddHandler tb.Enter, AddressOf Input_GotFocus
                AddHandler tb.GotFocus, AddressOf Input_GotFocus
            ElseIf TypeOf ctl Is ComboBox Then
                Dim cb = DirectCast(ctl, ComboBox)
                AddHandler cb.Enter, AddressOf Input_GotFocus
                AddHandler cb.GotFocus, AddressOf Input_GotFocus
            End If
            If ctl.HasChildren Then
                AddHandlerToInputs(ctl)
            End If
        Next
    End Sub

    Private Sub Input_GotFocus(sender As Object, e As EventArgs)
        ActiveControlBox = TryCast(sender, Control)
    End Sub

    Private Sub CreateKeyboard()
        ' Clearing first keeps a rebuild from stacking duplicate buttons.
        KeyBoardPanel.Controls.Clear()

        Dim rows() As String = {
                "1 2 3 4 5 6 7 8 9 0 - =",
                "q w e r t y u i o p [ ] \",
                "a s d f g h j k l ; '",
                "z x c v b n m , . /"
            }

        Dim panelWidth As Integer = KeyBoardPanel.Width
        Dim keyHeight As Integer = 45
        Dim gap As Integer = 5

        Dim keysInLongestRow As Integer = rows.Max(Function(r) r.Split(" "c).Length)
        ' The longest row is the q row with 13 keys, so 12 gaps are subtracted along with 20 px of
        ' margin on each side. Example: a panel 800 wide gives (800 - 40 - 60) \ 13 = 53 px per
        ' key. Integer division can leave a few spare pixels.
        Dim keyWidth As Integer = (panelWidth - 20 - ((keysInLongestRow - 1) * gap) - 20) \ keysInLongestRow

        Dim topPos As Integer = 10

        ' Every row starts 10 px from the left, and each row sits 50 px (key height plus gap)
        ' below the previous one.
        For Each rowText As String In rows
            Dim leftPos As Integer = 10
            For Each k As String In rowText.Split(" "c)
                Dim btn As New Button()
                btn.Text = k
                btn.Width = keyWidth
                btn.Height = keyHeight
                btn.Left = leftPos
                btn.Top = topPos
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Me.BackColor
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
                AddHandler btn.Click, AddressOf KeyButton_Click
                KeyBoardPanel.Controls.Add(btn)
                leftPos += btn.Width + gap
            Next
            topPos += keyHeight + gap
        Next

        ' Bottom row: Space is five key widths and the rest are two. With 53 px keys that is 265
        ' plus four buttons of 106, plus four 5 px gaps, which ends at x 719.
        Dim keys() As String = {"Space", "Caps", "Clear", "Shift", "Backspace"}
        Dim xPos As Integer = 10

        For Each key As String In keys
            Dim btn As New Button()
            btn.Text = key
            btn.Height = keyHeight
            btn.Top = topPos
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)

            If key = "Space" Then
                btn.Width = keyWidth * 5
            Else
                btn.Width = keyWidth * 2
            End If

            btn.Left = xPos
            xPos += btn.Width + gap

            AddHandler btn.Click, AddressOf KeyButton_Click
            ' Shift and Caps get both handlers. KeyButton_Click runs first and ignores them; the
            ' toggle handler runs second. Because "Shift" is longer than one character,
            ' KeyButton_Click does not reset the shift.
            If key = "Shift" Then AddHandler btn.Click, AddressOf ShiftButton_Click
            If key = "Caps" Then AddHandler btn.Click, AddressOf CapsButton_Click

            KeyBoardPanel.Controls.Add(btn)
        Next

        topPos += keyHeight + gap

        ' Passing Nothing only toggles: CapsEnabled goes from False to True, and the letter labels
        ' are turned to uppercase.
        CapsButton_Click(Nothing, Nothing)
    End Sub

    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim button As Button = DirectCast(sender, Button)
        If ActiveControlBox Is Nothing Then Exit Sub

        ' Letter labels are relabeled by UpdateKeysCase, so Case Else receives the label's current
        ' case.
        Select Case button.Text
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
                ' handled by specialized button handlers
            Case Else
                Dim txt As String = button.Text
                ' Exactly one of Shift or Caps uppercases the key. Both on, or neither, lowercases
                ' letters. ToUpper leaves digits and punctuation unchanged.
                If ShiftEnabled Xor CapsEnabled Then
                    txt = txt.ToUpper()
                ElseIf Char.IsLetter(txt(0)) Then
                    txt = txt.ToLower()
                End If
                SendToActive(txt)
        End Select

        ' Only single-character keys consume the shift. Space, Clear and Backspace leave it
        ' pending.
        If ShiftEnabled AndAlso button.Text.Length = 1 Then
            ShiftEnabled = False
            UpdateKeysCase()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the selection or inserts at the caret, then puts the caret after the inserted text.
    ''' Example: "kg" with the caret at 1 plus "x" gives "kxg" with the caret at 2. Setting Text
    ''' raises TextChanged, so UnitNewText is stripped and re-filtered on every key.
    ''' </summary>
    Private Sub SendToActive(text As String)
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb = DirectCast(ActiveControlBox, TextBox)
            Dim start As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(start, tb.SelectionLength).Insert(start, text)
                tb.SelectionStart = start + text.Length
            Else
                tb.Text = tb.Text.Insert(start, text)
                tb.SelectionStart = start + text.Length
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb = DirectCast(ActiveControlBox, ComboBox)


            ' For a ComboBox, if SelectionStart cannot be read or is negative, the caret falls
            ' back to the end of the text. Failures to set the caret afterwards are swallowed so
            ' the text change still stands.
            Dim start As Integer = 0
            Try
                start = cb.SelectionStart
            Catch
                start = cb.Text.Length
            End Try

            If start < 0 Then start = cb.Text.Length

            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(start, cb.SelectionLength).Insert(start, text)

                Try
                    cb.SelectionStart = start + text.Length
                Catch
                End Try
            Else
                cb.Text = cb.Text.Insert(start, text)

                Try
                    cb.SelectionStart = start + text.Length
                Catch
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selection if there is one, otherwise the character before the caret. With the
    ''' caret at 0 and no selection, nothing changes.
    ''' </summary>
    Private Sub PerformBackspaceOnActive()
        If TypeOf ActiveControlBox Is TextBox Then
            Dim tb = DirectCast(ActiveControlBox, TextBox)
            Dim start As Integer = tb.SelectionStart
            If tb.SelectionLength > 0 Then
                tb.Text = tb.Text.Remove(start, tb.SelectionLength)
                tb.SelectionStart = start
            ElseIf start > 0 Then
                tb.Text = tb.Text.Remove(start - 1, 1)
                tb.SelectionStart = start - 1
            End If
        ElseIf TypeOf ActiveControlBox Is ComboBox Then
            Dim cb = DirectCast(ActiveControlBox, ComboBox)

            Dim start As Integer = 0
            Try
                start = cb.SelectionStart
            Catch
                start = cb.Text.Length
            End Try

            If start < 0 Then start = cb.Text.Length

            If cb.SelectionLength > 0 Then
                cb.Text = cb.Text.Remove(start, cb.SelectionLength)
                Try
                    cb.SelectionStart = start
                Catch
                End Try
            ElseIf start > 0 Then
                cb.Text = cb.Text.Remove(start - 1, 1)
                Try
                    cb.SelectionStart = start - 1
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
    ''' Only single-letter buttons are relabeled. Digits, punctuation and the named keys keep their
    ''' text.
    ''' </summary>
    Private Sub UpdateKeysCase()
        For Each ctl As Control In KeyBoardPanel.Controls
            If TypeOf ctl Is Button Then
                Dim btn As Button = DirectCast(ctl, Button)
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

    'keyboard strip End

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewUnit_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Resizes the shape to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub


    Private Sub NewUnit_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Turns Enter into Tab so Enter moves focus to the next control.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the flag that Load read. The timer is disabled on both paths, so the check runs only
    ''' on its first tick.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If pernewtxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied"
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        PermissionTimer.Enabled = False
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        ' Rejects a leading or trailing space. Left and Right return "" for empty text, so empty
        ' input passes here and is caught further down.
        Dim FstLtr As String = Microsoft.VisualBasic.Left(UnitNewText.Text, 1)
        Dim LstLtr As String = Microsoft.VisualBasic.Right(UnitNewText.Text, 1)
        If FstLtr = " " Or LstLtr = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
        Else
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            ' SavedUnit stays Nothing when no row matches. A name only counts as a duplicate when
            ' the returned value equals the typed text under VB's string comparison.
            cmd2.CommandText = "Select UnitName FROM UnitTbl WHERE UnitName = @UnitName"
            cmd2.Parameters.AddWithValue("@UnitName", UnitNewText.Text)
            cmd2.ExecuteNonQuery()
            Dim DR2 As SqlDataReader
            Dim SavedUnit As String
            DR2 = cmd2.ExecuteReader
            If DR2.Read Then
                SavedUnit = DR2.Item(0).ToString
            End If
            con2.Close()
            If SavedUnit IsNot Nothing AndAlso UnitNewText.Text = SavedUnit Then
                MsgForm.MsgLabel.Text = "Unit already exist"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                ' The empty check runs after the duplicate lookup, so empty input still costs one
                ' query.
                If UnitNewText.Text = "" Then
                    MsgForm.MsgLabel.Text = "Please Fill Compleatly"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' Opens a fresh connection for the insert, built from MdiMainFrm's connection
                    ' text plus Persist Security Info.
                    Dim newConnection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Dim newsqlquery As SqlClient.SqlCommand

                    newsqlquery = New SqlClient.SqlCommand("insert into UnitTbl
(UnitName)
values(
@UUnitName)", newConnection)

                    newsqlquery.Parameters.Add("@UUnitName", SqlDbType.VarChar).Value = UnitNewText.Text
                    If newConnection.State = ConnectionState.Open Then
                        newConnection.Close()
                    End If
                    newConnection.Open()

                    ' One affected row means success. Any other count shows "Error", but the form
                    ' still goes on to refresh the caller and close.
                    If newsqlquery.ExecuteNonQuery = 1 Then
                    Else
                        MsgForm.MsgLabel.Text = "Error"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    End If
                    newConnection.Close()

                    ' Only the first visible caller, in this fixed order, is refreshed. Every
                    ' branch except UnitOfMeasurementFrm also selects the new unit in that
                    ' caller's UnitCmb. Every path closes this form.
                    If NewItemFrm.Visible = True Then
                        NewItemFrm.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.UnitTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.UnitTbl)
                        NewItemFrm.UnitCmb.Text = UnitNewText.Text
                        Me.Close()
                    ElseIf QuickNewItemFrm.Visible = True Then
                        QuickNewItemFrm.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        QuickNewItemFrm.UnitTblTableAdapter.Fill(QuickNewItemFrm.DordaFenDBDataSet.UnitTbl)
                        QuickNewItemFrm.UnitCmb.Text = UnitNewText.Text
                        Me.Close()
                    ElseIf EditItemFrm.Visible = True Then
                        EditItemFrm.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.UnitTblTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.UnitTbl)
                        EditItemFrm.UnitCmb.Text = UnitNewText.Text
                        Me.Close()
                    ElseIf UnitOfMeasurementFrm.Visible = True Then
                        UnitOfMeasurementFrm.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        UnitOfMeasurementFrm.UnitTblTableAdapter.Fill(UnitOfMeasurementFrm.DordaFenDBDataSet.UnitTbl)
                        Me.Close()
                    ElseIf NewProperty.Visible = True Then
                        NewProperty.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.UnitTblTableAdapter.Fill(NewProperty.DordaFenDBDataSet.UnitTbl)
                        NewProperty.UnitCmb.Text = UnitNewText.Text
                        Me.Close()
                    Else
                        Me.Close()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub UnitTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UnitTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending grid edit before UpdateAll writes the dataset's
        ' changes back to the database.
        Me.Validate()
        Me.UnitTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub UnitNewText_TextChanged(sender As Object, e As EventArgs) Handles UnitNewText.TextChanged
        ' Assigning Text here raises TextChanged again. Each nested pass finds fewer of these
        ' characters, so the recursion ends once none are left. The caret is put back where the
        ' typing left it.
        Dim caret As Integer = UnitNewText.SelectionStart
        Dim lengthBefore As Integer = UnitNewText.Text.Length
        UnitNewText.Text = UnitNewText.Text.Replace("""", "")
        UnitNewText.Text = UnitNewText.Text.Replace("'", "")
        UnitNewText.Text = UnitNewText.Text.Replace("!", "")
        UnitNewText.Text = UnitNewText.Text.Replace("%", "")
        UnitNewText.Text = UnitNewText.Text.Replace("*", "")
        UnitNewText.Text = UnitNewText.Text.Replace("`", "")
        ' Moves the caret back by the number of characters removed. Example: "k'g" with the caret
        ' at 2 becomes "kg", and the caret goes to 2 - (3 - 2) = 1.
        UnitNewText.SelectionStart = Math.Max(0, caret - (lengthBefore - UnitNewText.Text.Length))
        If UnitNewText.Text <> "" Then
            ' The text goes straight into a DataView Like expression. Stripping the single quote
            ' keeps the quoted literal intact, and stripping % and * keeps them from acting as
            ' wildcards. For "kg" the filter is UnitName Like '%kg%'. A [ is written [[] there,
            ' as Like reads [ as the start of an escape.
            UnitTblBindingSource.Filter = "UnitName Like '%" & UnitNewText.Text.Replace("[", "[[]") & "%'"
        Else
            ' Empty text shows every unit again.
            UnitTblBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Focuses the name box once after the form appears, then stops the timer.
        UnitNewText.Focus()
        Timer1.Enabled = False
    End Sub
End Class
