' Lets the user drag this note window by a label and append the typed note to the current
' transaction row of MainTransaction2. The three MoveLbl handlers share the drag flag and offsets:
' MouseDown records them, MouseMove applies them, and MouseUp stops dragging.
Imports System.Data.OleDb
Namespace Global.DordaFen
Public Class NoteFrm2

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If

    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset keeps the cursor's grip point fixed: with the cursor at X 500 and Left 450,
        ' mousex is 50, so moving to X 600 sets Left to 550.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub NoteFrm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click

        ' When MainTransaction2 is hidden, nothing is written and this window stays open.
        If MainTransaction2.Visible = True Then
            ItemNameTxt.AppendText(Environment.NewLine)
            ' The note is appended on its own line in parentheses, and the whole ItemNameTxt text
            ' then replaces cell 15.
            Dim Name As String = ("(" & NotesTxt.Text & ")")
            ItemNameTxt.AppendText(Name & Environment.NewLine)
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemNameTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
            Me.Close()
        End If

    End Sub

    Private Sub RefKbd_Click(sender As Object, e As EventArgs) Handles RefKbd.Click
        ' Opens the on-screen keyboard, then returns focus so keys land in NotesTxt.
        System.Diagnostics.Process.Start("C:\Windows\System32\OSK.EXE")
        NotesTxt.Focus()
    End Sub
End Class
End Namespace
