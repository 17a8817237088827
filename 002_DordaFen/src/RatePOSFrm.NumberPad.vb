' 001's number pad of RatePOSFrm (001_DordaFen/src/RatePOSFrm.vb and its designer), brought into the
' built 002 copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class RatePOSFrm
    Friend WithEvents NumberPadPanel As Panel

    ''' <summary>
    ''' 001's designer put NumberPadPanel (376 x 350) under the price box and its Load built the
    ''' keys. The 002 layout has no room for it, so the panel goes under the 002 controls and the
    ''' form grows to hold it.
    ''' </summary>
    Private Sub RatePOSFrm_NumberPad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumberPadPanel = New Panel()
        NumberPadPanel.Location = New Point(17, ClientSize.Height)
        NumberPadPanel.Name = "NumberPadPanel"
        NumberPadPanel.Size = New Size(376, 350)
        NumberPadPanel.TabIndex = 418
        ClientSize = New Size(ClientSize.Width, NumberPadPanel.Bottom + 12)
        Controls.Add(NumberPadPanel)
        CreateNumberPad()
    End Sub

    Private Sub CreateNumberPad()
        ' Clear existing controls
        Dim oldKeys(NumberPadPanel.Controls.Count - 1) As Control
        NumberPadPanel.Controls.CopyTo(oldKeys, 0)
        For Each oldKey As Control In oldKeys
            Dim oldFont As Font = oldKey.Font
            oldKey.Dispose()
            If oldFont IsNot NumberPadPanel.Font Then oldFont.Dispose()
        Next
        NumberPadPanel.Controls.Clear()

        ' Define number pad layout
        Dim numbers As String() = {
        "7", "8", "9",
        "4", "5", "6",
        "1", "2", "3",
        "0", ".", "⌫",
        "C"
    }

        ' 13 keys in 3 columns need 5 rows. The last row holds only "C".
        Dim rows As Integer = 5
        Dim columns As Integer = 3

        ' Calculate button size
        Dim buttonWidth As Integer = NumberPadPanel.Width \ columns
        ' With the 376x350 panel, each key is 125x70.
        Dim buttonHeight As Integer = NumberPadPanel.Height \ rows

        ' Create buttons
        For i As Integer = 0 To numbers.Length - 1
            Dim btn As New Button()
            btn.Text = numbers(i)
            btn.Width = buttonWidth
            btn.Height = buttonHeight

            ' Key index 12 ("C") lands at row 4, column 0.
            Dim row As Integer = i \ columns
            Dim col As Integer = i Mod columns

            btn.Left = col * buttonWidth
            btn.Top = row * buttonHeight

            ' Button styling
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black

            ' Add click event
            AddHandler btn.Click, AddressOf NumberButton_Click

            ' Add button to panel
            NumberPadPanel.Controls.Add(btn)
        Next
    End Sub

    Private Sub NumberButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)

        Select Case btn.Text
            Case "⌫"
                ' Substring with length -1 would throw on an empty box.
                If UnitPriceTxt.Text.Length > 0 Then
                    UnitPriceTxt.Text = UnitPriceTxt.Text.Substring(0, UnitPriceTxt.Text.Length - 1)
                End If
            Case "C"
                UnitPriceTxt.Clear()
            Case Else
                UnitPriceTxt.Text += btn.Text
        End Select
    End Sub

    Private Sub NumberPadPanel_Resize(sender As Object, e As EventArgs) Handles NumberPadPanel.Resize
        CreateNumberPad()
    End Sub

End Class
End Namespace
