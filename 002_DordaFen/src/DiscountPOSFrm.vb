' Runs a small movable form whose entered value becomes a discount on the MainTransaction2 form.
' Dragging MoveLbl moves the form, UnitBtn opens the Windows on-screen keyboard for UnitPriceTxt,
' and RateBtn writes that text either into a cell of the current grid row or into one of two
' discount text boxes.
Namespace Global.DordaFen
Public Class DiscountPOSFrm
    ''' <summary>
    ''' Drag is true only between a mouse-down and a mouse-up on MoveLbl.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If (drag) Then
            ' Subtracting the saved offset keeps the form under the same grip point, e.g. a click
            ' 20 px from the left edge with the cursor at X=500 puts Left at 480.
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

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub DiscountPOSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UnitBtn_Click(sender As Object, e As EventArgs) Handles UnitBtn.Click
        Call Process.Start("C:\Windows\System32\OSK.EXE")
        UnitPriceTxt.Focus()

    End Sub


    Private Sub RateBtn_Click(sender As Object, e As EventArgs) Handles RateBtn.Click
        ' MainTransaction2 opens this form for a line discount with ComboBox2 = "Discount on Item".
        If ComboBox2.Text = "Discount on Item" Then
            ' Column 33 is used for "Discount Amt" and column 32 for any other ComboBox1 text.
            Dim col As Integer = If(ComboBox1.Text = "Discount Amt", 33, 32)
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(col)
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(col).Value = UnitPriceTxt.Text
            Close()
            MainTransaction2.CalculateValues()
            MainTransaction2.SearchText2.Focus()
            ' Leaving here keeps the radio-button branches from also applying the value.
            Exit Sub
        End If
        ' If neither radio button is checked, nothing is written and the form stays open.
        If RadioButton1.Checked = True Then
            MainTransaction2.DiscountPerTX.Focus()
            MainTransaction2.DiscountPerTX.Text = UnitPriceTxt.Text
            Me.Close()

        End If
        If RadioButton2.Checked = True Then
            MainTransaction2.DiscountAmtCon.Focus()
            MainTransaction2.DiscountAmtCon.Text = UnitPriceTxt.Text
            Me.Close()

        End If

    End Sub
End Class
End Namespace
