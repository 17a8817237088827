' Lets the user key a rate and write it into the current row of MainTransaction2's transaction
' grid, then closes and has that form recalculate. The MoveLbl mouse handlers drag the window:
' MouseDown stores the cursor's offset from the form's corner, MouseMove keeps that offset while
' drag is set, and MouseUp clears drag.
Namespace Global.DordaFen
Public Class RatePOSFrm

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
        ' Example: with Left at 100 and the cursor at X 130, mousex is 30, so moving the cursor to
        ' 200 puts Left at 170.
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

    Private Sub RatePOSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UnitBtn_Click(sender As Object, e As EventArgs) Handles UnitBtn.Click
        ' Opens the on-screen keyboard from a fixed path, then focuses UnitPriceTxt so its
        ' keystrokes land there.
        Process.Start("C:\Windows\System32\OSK.EXE")

        UnitPriceTxt.Focus()
    End Sub

    Private Sub TotalPriceTxt_TextChanged(sender As Object, e As EventArgs)


        UnitPriceTxt.Text = 0

    End Sub

    Private Sub RateBtn_Click(sender As Object, e As EventArgs) Handles RateBtn.Click

        ' Both radio buttons sit directly on the form, so only one branch runs: column 31 takes a
        ' unit price, column 49 a total. Val reads the keyed number, so a second point keyed by
        ' mistake ("12.5.5") gives 12.5 instead of text the line's rate cannot hold.
        If UnitPriceTxt.Text <> "" Then UnitPriceTxt.Text = Val(UnitPriceTxt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
        If RadioButton1.Checked = True Then
        ' Moving CurrentCell first makes the grid select the cell being written.
        MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = UnitPriceTxt.Text
        ' The rate is already stored in the row, so closing first still leaves CalculateValues
        ' that value.
        Me.Close()
            MainTransaction2.CalculateValues()

        End If


        If RadioButton2.Checked = True Then
            ' Same steps as the unit branch, but for column 49.
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49)
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = UnitPriceTxt.Text
            Me.Close()
            MainTransaction2.CalculateValues()

        End If

    End Sub
End Class
End Namespace
