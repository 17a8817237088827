' Lets the user key a price on an on-screen number pad, drag the form by MoveLbl, and write that
' price into the current row of MainTransaction2's or KOT_OrderTaking's grid. MoveLbl's mouse-down
' stores the cursor's offset from the form's corner, and mouse-move uses that offset. The pad's
' buttons are rebuilt at load and on every panel resize. On confirm, the text is parsed with Val.
' Zero just closes the form. Otherwise the visible forms and the checked radio button pick the
' target cell, followed by a recalculation and a focus return to SearchText2.
Imports System.Windows.Forms

Public Class RatePOSFrm
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl. mousex and mousey keep the grab
    ''' point's offset so the form does not jump its corner to the cursor.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MoveLbl.MouseMove
        'If mouse is dragging the form the
        If drag Then
            'Set the location of the form to the location of the cursor minus the previously stored cursor location
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MoveLbl.MouseDown
        'If mouse if clicked set the drag variable to true 
        drag = True
        'and store then difference (distance) of the cursor's location from the form's orgin (top left corner)
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MoveLbl.MouseUp

        'Then if the mouse isn't clicked set the drag variable to false
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
        MainTransaction2.SearchText2.Focus()
    End Sub

    Private Sub RatePOSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateNumberPad()
    End Sub

    Private Sub CreateNumberPad()
        ' Clear existing controls
        For i As Integer = NumberPadPanel.Controls.Count - 1 To 0 Step -1
            Dim oldBtn As Button = TryCast(NumberPadPanel.Controls(i), Button)
            If oldBtn IsNot Nothing Then
                Dim oldFont As Font = oldBtn.Font
                oldBtn.Dispose()
                oldFont.Dispose()
            End If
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

        Dim rows As Integer = 5
        Dim columns As Integer = 3

        ' Calculate button size
        Dim buttonWidth As Integer = NumberPadPanel.Width \ columns
        Dim buttonHeight As Integer = NumberPadPanel.Height \ rows

        ' Create buttons
        For i As Integer = 0 To numbers.Length - 1
            Dim btn As New Button()
            btn.Text = numbers(i)
            btn.Width = buttonWidth
            btn.Height = buttonHeight

            ' For i = 10 ("."), row is 3 and col is 1, so it sits under "2".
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

        ' Digits and "." are appended unchecked. Val later reads only the leading numeric part.
        Select Case btn.Text
            Case "⌫"
                ' The length check keeps Substring from getting a negative length on empty text.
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

    Private Sub TotalPriceTxt_TextChanged(sender As Object, e As EventArgs)
        UnitPriceTxt.Text = CStr(0)
    End Sub

    Private Sub RateBtn_Click(sender As Object, e As EventArgs) Handles RateBtn.Click

        ' Val yields 0 for empty or non-numeric text, so such input closes the form without
        ' writing anything.
        If Val(UnitPriceTxt.Text) = 0 Then
            Me.Close()
            MainTransaction2.SearchText2.Focus()
        Else
            ' Invariant culture forces "." as the separator, e.g. "012.50" becomes "12.5".
            UnitPriceTxt.Text = Val(UnitPriceTxt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            ' This branch runs only while KOT_OrderTaking is hidden. RadioButton1 writes cell 31
            ' and RadioButton2 writes cell 49.
            If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = False Then
                If RadioButton1.Checked Then

                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitPriceTxt.Text

                    Me.Close()
                    MainTransaction2.CalculateValues()
                    MainTransaction2.SearchText2.Focus()
                End If
                If RadioButton2.Checked Then

                    MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49)
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = UnitPriceTxt.Text

                    Me.Close()
                    MainTransaction2.CalculateValues()
                    MainTransaction2.SearchText2.Focus()
                End If
            End If
            ' When both forms are visible, only RadioButton1 writes. With RadioButton2 checked,
            ' nothing is written and the form stays open.
            If MainTransaction2.Visible = True And KOT_OrderTaking.Visible = True Then
                If RadioButton1.Checked Then

                    ' The entered price is treated as tax-inclusive, and cell 19 as a percentage
                    ' rate.
                    Dim LocalTaxRate As Decimal = CDec(Val(KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value))
                    Dim LocalTotalPrice As Decimal = CDec(Val(UnitPriceTxt.Text))
                    Dim BasePrice As Decimal = LocalTotalPrice

                    If LocalTaxRate > 0 Then
                        ' A price of 110 with rate 10 gives 110 / 1.1 = 100, so 100.000 is stored
                        ' after rounding to three decimals.
                        BasePrice = LocalTotalPrice / (1 + (LocalTaxRate / 100))
                    End If

                    KOT_OrderTaking.KOT_ItemsDataGridView.CurrentCell = KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(18)
                    KOT_OrderTaking.KOT_ItemsDataGridView.CurrentRow.Cells(18).Value = Math.Round(BasePrice, 3)

                    Me.Close()
                    KOT_OrderTaking.CalculateTotals()
                    MainTransaction2.SearchText2.Focus()
                End If

            End If
        End If

    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click

        ' This does the same as the pad's "C" key.
        UnitPriceTxt.Text = ""

    End Sub
End Class
