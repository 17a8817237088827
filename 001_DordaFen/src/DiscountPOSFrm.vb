''' <summary>
''' Collects a number on an on-screen keypad and applies it to MainTransaction2 as a total discount,
''' an item discount or a rounding value. Dragging MoveLbl moves the window: MouseDown stores the
''' cursor's offset from the form's corner, MouseMove repositions the form while the drag flag is
''' set, and MouseUp clears it. The keypad is rebuilt on load and on every panel resize, and its
''' keys edit UnitPriceTxt, which RateBtn_Click reads. Each apply path closes this form and then
''' returns focus to MainTransaction2.SearchText2.
''' </summary>
Public Class DiscountPOSFrm
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, a cursor at X=500 over a form with Left=420 stores 80, so moving the cursor
        ' to 600 sets Left to 520 and keeps the grab point under the cursor.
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

    Private Sub DiscountPOSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateNumberPad()
    End Sub

    Private Sub CreateNumberPad()
        ' The keys are copied to an array first because disposing a control removes it from the
        ' panel's collection, which would otherwise shrink during the loop.
        Dim oldKeys(NumberPadPanel.Controls.Count - 1) As Control
        NumberPadPanel.Controls.CopyTo(oldKeys, 0)
        For Each oldKey As Control In oldKeys
            Dim oldFont As Font = oldKey.Font
            oldKey.Dispose()
            ' Each key gets its own Font, so that font is disposed with the key unless it is the
            ' panel's own font object.
            If oldFont IsNot NumberPadPanel.Font Then oldFont.Dispose()
        Next
        NumberPadPanel.Controls.Clear()

        Dim buttonTexts() As String = {"7", "8", "9",
                                       "4", "5", "6",
                                       "1", "2", "3",
                                       "0", ".", "⌫", "C"}

        ' Thirteen keys in three columns need five rows, and the last row holds only "C" (i=12
        ' gives r=4, c=0). Integer division means a 300x250 panel yields 100x50 keys.
        Dim rows As Integer = 5
        Dim cols As Integer = 3
        Dim btnWidth As Integer = NumberPadPanel.Width \ cols
        Dim btnHeight As Integer = NumberPadPanel.Height \ rows

        For i As Integer = 0 To buttonTexts.Length - 1
            Dim btn As New Button()

            btn.Text = buttonTexts(i)
            btn.Width = btnWidth
            btn.Height = btnHeight
            Dim r As Integer = i \ cols
            Dim c As Integer = i Mod cols
            btn.Left = c * btnWidth
            btn.Top = r * btnHeight
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            AddHandler btn.Click, AddressOf NumberButton_Click
            NumberPadPanel.Controls.Add(btn)
        Next
    End Sub

    Private Sub NumberButton_Click(sender As Object, e As EventArgs)
        Dim btn = CType(sender, Button)
        Dim key = btn.Text
        Select Case key
            ' Backspace does nothing when the text is already empty.
            Case "⌫"
                If UnitPriceTxt.Text.Length > 0 Then
                    UnitPriceTxt.Text = UnitPriceTxt.Text.Substring(0, UnitPriceTxt.Text.Length - 1)
                End If
            Case "C"
                UnitPriceTxt.Clear()
            ' Digits and "." are appended as typed, with no format check here.
            Case Else
                UnitPriceTxt.Text &= btn.Text
        End Select
    End Sub

    Private Sub NumberPadPanel_Resize(sender As Object, e As EventArgs) Handles NumberPadPanel.Resize
        CreateNumberPad()
    End Sub

    Private Sub RateBtn_Click(sender As Object, e As EventArgs) Handles RateBtn.Click
        ' The mode checks below are separate Ifs rather than alternatives, so a checked
        ' RadioButton3 also runs its block after any discount block.
        If ComboBox2.Text = "Discount on Total" Then
            If RadioButton1.Checked Then
                MainTransaction2.DiscountPerTX.Focus()
                MainTransaction2.DiscountPerTX.Text = 0
                MainTransaction2.DiscountPerTX.Text = UnitPriceTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                Close()
                MainTransaction2.SearchText2.Focus()
            End If
            If RadioButton2.Checked Then
                MainTransaction2.DiscountAmtCon.Focus()
                MainTransaction2.DiscountAmtCon.Text = 0
                MainTransaction2.DiscountAmtCon.Text = UnitPriceTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                Close()
                MainTransaction2.SearchText2.Focus()
            End If
        End If
        If ComboBox2.Text = "Discount on Item" Then
            If ComboBox1.Text = "Discount %" Then
                ' The cell is made current before its value is written, and CurrentRow must not be
                ' Nothing. Column 32 takes the percentage and column 33 takes the amount.
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = UnitPriceTxt.Text
                Close()
                ' CalculateValues runs after the new cell value is stored, so the totals reflect
                ' the entry.
                MainTransaction2.CalculateValues()
                MainTransaction2.SearchText2.Focus()
            End If
            If ComboBox1.Text = "Discount Amt" Then
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = UnitPriceTxt.Text
                Close()
                MainTransaction2.CalculateValues()
                MainTransaction2.SearchText2.Focus()
            End If
        End If
        If RadioButton3.Checked Then
            MainTransaction2.RoundTxtBox.Text = UnitPriceTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            Close()
            ' RoundClick runs after RoundTxtBox holds the entered value.
            MainTransaction2.RoundClick()
            MainTransaction2.SearchText2.Focus()
        End If
    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        ' Same effect as the keypad's "C" key.
        UnitPriceTxt.Text = ""
    End Sub
End Class
