''' <summary>
''' A small dialog collects a number through an on-screen keypad that is built at run time and types
''' into UnitPriceTxt. The user can drag the dialog by MoveLbl, and the three mouse handlers share
''' the drag, mousex and mousey fields to do this. The keypad is rebuilt when the form loads and
''' every time NumberPadPanel is resized. RateBtn writes the typed text into the current row of a
''' grid on MainTransaction2 or KOT_OrderTaking, closes the dialog, and asks that form to
''' recalculate.
''' </summary>
Public Class QtyPOSFrm


    ''' <summary>
    ''' MouseDown sets this and MouseUp clears it, so MouseMove only moves the form while the mouse
    ''' button is held.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' This stores the cursor's offset from the form's corner so the form does not jump under
        ' the cursor. For example, with the cursor at X 500 and Left at 420, mousex is 80, and
        ' moving the cursor to 600 puts Left at 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
        MainTransaction2.SearchText2.Focus()
    End Sub

    Private Sub QtyPOSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateNumberPad()
    End Sub
    Private Sub CreateNumberPad()
        ' The keys are copied to an array first because disposing a control removes it from its
        ' parent's Controls collection while the loop runs.
        Dim oldKeys(NumberPadPanel.Controls.Count - 1) As Control
        NumberPadPanel.Controls.CopyTo(oldKeys, 0)
        For Each oldKey As Control In oldKeys
            Dim oldFont As Font = oldKey.Font
            oldKey.Dispose()
            ' Each key gets its own Font at creation, so that font is released here unless it is
            ' the panel's own font.
            If oldFont IsNot NumberPadPanel.Font Then oldFont.Dispose()
        Next
        NumberPadPanel.Controls.Clear()
        Dim buttonLabels() As String = {"7", "8", "9", "4", "5", "6", "1", "2", "3", "0", ".", "⌫", "C"}
        ' Thirteen labels in three columns need five rows, and the last row holds only "C". The
        ' integer division drops remainders, so a panel 301 pixels wide gives keys 100 pixels
        ' wide.
        Dim rows As Integer = 5 ' Define number of rows
        Dim cols As Integer = 3 ' Define number of columns
        Dim buttonWidth As Integer = NumberPadPanel.Width \ cols
        Dim buttonHeight As Integer = NumberPadPanel.Height \ rows

        For i As Integer = 0 To buttonLabels.Length - 1 ' Adjust for 13 buttons
            Dim button As New Button()
            button.Text = buttonLabels(i)
            button.Width = buttonWidth
            button.Height = buttonHeight

            ' For example, index 10 (".") lands in row 3, column 1, and index 12 ("C") lands in
            ' row 4, column 0.
            Dim row As Integer = i \ cols ' Determine row index
            Dim col As Integer = i Mod cols ' Determine column index

            button.Left = col * buttonWidth
            button.Top = row * buttonHeight

            button.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            button.FlatStyle = FlatStyle.Flat
            button.BackColor = Me.BackColor
            button.ForeColor = Color.Black
            AddHandler button.Click, AddressOf NumberButton_Click
            NumberPadPanel.Controls.Add(button)

        Next
    End Sub

    Private Sub NumberButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        ' Keys are told apart by their caption, so the labels in CreateNumberPad must match these
        ' cases.
        Select Case btn.Text
            Case "⌫" ' Backspace functionality
                If UnitPriceTxt.Text.Length > 0 Then
                    UnitPriceTxt.Text = UnitPriceTxt.Text.Substring(0, UnitPriceTxt.Text.Length - 1)
                End If

            Case "C" ' Clear functionality
                UnitPriceTxt.Clear()

            Case Else ' Append number or decimal point
                UnitPriceTxt.Text += btn.Text
        End Select
    End Sub
    ''' <summary>
    ''' Rebuilding on resize keeps the key sizes in step with the panel.
    ''' </summary>
    Private Sub NumberPadPanel_Resize(sender As Object, e As EventArgs) Handles NumberPadPanel.Resize
        CreateNumberPad()
    End Sub

    Private Sub RateBtn_Click(sender As Object, e As EventArgs) Handles RateBtn.Click
        ' Column 1 of the current voucher setting row picks the target column: 114 for "Physical
        ' Stock" and 28 otherwise.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
            ' Val returns 0 for empty text or text with no leading number, so such input closes
            ' the dialog without writing anything.
            If Val(UnitPriceTxt.Text) = 0 Then
                Close()
                MainTransaction2.SearchText2.Focus()
            Else
                If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
                    ' Moving CurrentCell to the target column comes before writing the value into
                    ' it.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = UnitPriceTxt.Text
                    Close()
                    MainTransaction2.CalculateValues()
                    MainTransaction2.SearchText2.Focus()
                End If
            End If
        Else
            If Val(UnitPriceTxt.Text) = 0 Then
                Close()
                MainTransaction2.SearchText2.Focus()
            Else
                If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = UnitPriceTxt.Text
                    Close()
                    MainTransaction2.CalculateValues()
                    MainTransaction2.SearchText2.Focus()
                End If
                ' This test is separate from the one above, and when KOT_OrderTaking is visible
                ' the value goes to column 16 of its items grid and its totals are recalculated.
                If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then

                    KOT_OrderTaking.KOT_ItemsDataGridView.CurrentCell = KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(16)
                    KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(16).Value = UnitPriceTxt.Text
                    Close()
                    KOT_OrderTaking.CalculateTotals()
                    MainTransaction2.SearchText2.Focus()
                End If
            End If

        End If
    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        UnitPriceTxt.Text = ""
    End Sub

    Private Sub NumberPadPanel_Paint(sender As Object, e As PaintEventArgs) Handles NumberPadPanel.Paint

    End Sub
End Class
