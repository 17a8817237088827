' 001's number pad of DiscountPOSFrm and the two hidden mode boxes that 001's MainTransaction2 sets
' (001_DordaFen/src/DiscountPOSFrm.vb and its designer), brought into the built 002 copy as a piece
' of the partial class.
Namespace Global.DordaFen
Partial Class DiscountPOSFrm
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents NumberPadPanel As Panel

    ''' <summary>
    ''' 001's designer made ComboBox1/ComboBox2 outside the visible area and put NumberPadPanel
    ''' (449 x 381) under the amount box; its Load built the keys. The 002 layout has no room for the
    ''' pad, so it goes under the 002 controls and the form grows to hold it.
    ''' </summary>
    Private Sub DiscountPOSFrm_NumberPad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1 = New ComboBox()
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"Discount %", "Discount Amt"})
        ComboBox1.Location = New System.Drawing.Point(584, 89)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(202, 39)
        ComboBox1.TabIndex = 426
        ComboBox2 = New ComboBox()
        ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox2.FormattingEnabled = True
        ComboBox2.Items.AddRange(New Object() {"Discount on Item", "Discount on Total"})
        ComboBox2.Location = New System.Drawing.Point(584, 134)
        ComboBox2.Name = "ComboBox2"
        ComboBox2.Size = New System.Drawing.Size(202, 39)
        ComboBox2.TabIndex = 427
        NumberPadPanel = New Panel()
        NumberPadPanel.Location = New Point(18, ClientSize.Height)
        NumberPadPanel.Name = "NumberPadPanel"
        NumberPadPanel.Size = New Size(449, 381)
        NumberPadPanel.TabIndex = 430
        ClientSize = New Size(ClientSize.Width, NumberPadPanel.Bottom + 12)
        Controls.Add(NumberPadPanel)
        Controls.Add(ComboBox2)
        Controls.Add(ComboBox1)
        CreateNumberPad()
    End Sub

    Private Sub CreateNumberPad()
        ' The pad is rebuilt on every resize, so the old keys are removed first to keep them from
        ' stacking.
        Dim oldKeys(NumberPadPanel.Controls.Count - 1) As Control
        NumberPadPanel.Controls.CopyTo(oldKeys, 0)
        For Each oldKey As Control In oldKeys
            Dim oldFont As Font = oldKey.Font
            oldKey.Dispose()
            If oldFont IsNot NumberPadPanel.Font Then oldFont.Dispose()
        Next
        NumberPadPanel.Controls.Clear()

        Dim buttonTexts() As String = {"7", "8", "9",
                                       "4", "5", "6",
                                       "1", "2", "3",
                                       "0", ".", "⌫", "C"}

        ' Thirteen keys in three columns need five rows, so "C" sits alone at row 4, column 0. For
        ' a 449x381 panel each key is 149x76.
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
            Case "⌫"
                ' Backspace on an empty box does nothing.
                If UnitPriceTxt.Text.Length > 0 Then
                    UnitPriceTxt.Text = UnitPriceTxt.Text.Substring(0, UnitPriceTxt.Text.Length - 1)
                End If
            Case "C"
                UnitPriceTxt.Clear()
            ' Digits and "." are appended as typed.
            Case Else
                UnitPriceTxt.Text &= btn.Text
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the key sizes matched to the panel whenever it changes size.
    ''' </summary>
    Private Sub NumberPadPanel_Resize(sender As Object, e As EventArgs) Handles NumberPadPanel.Resize
        CreateNumberPad()
    End Sub

End Class
End Namespace
