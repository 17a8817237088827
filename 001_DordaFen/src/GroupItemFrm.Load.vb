' Lets the user drag this borderless-style form by a label, save edits to the item group table,
' and load rows by code or by main item code. On each timer tick it reloads the rows for the main
' item code in ItemCode, using the connection string typed into Form1. It then sums column 7 of
' the grid into the total cost box.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class GroupItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub CClossBTN_Click(sender As Object, e As EventArgs) Handles CClossBTN.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The form is moved so the cursor keeps the offset captured on mouse down. With Left 100 and
    ''' cursor X 150, mousex is 50, and a cursor at X 200 puts Left at 150.
    ''' </summary>
    Private Sub MovLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseMove
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MovLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseDown
        ' The offsets are recorded once per press so the form does not jump to the cursor.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MovLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value, and EndEdit pushes the current row
    ''' into the dataset. Only then can UpdateAll write every changed table.
    ''' </summary>
    Private Sub ItemGroupTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemGroupTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemGroupTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub GroupItemFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FillByCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByCodeToolStripButton.Click
        Try
            ' Failures such as a bad connection are shown to the user instead of ending the
            ' program.
            Me.ItemGroupTblTableAdapter.FillByCode(Me.DordaFenDBDataSet.ItemGroupTbl, GPItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByBPMainItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBPMainItemCodeToolStripButton.Click
        Try
            Me.ItemGroupTblTableAdapter.FillByBPMainItemCode(Me.DordaFenDBDataSet.ItemGroupTbl, BPMainItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            ' The connection string is copied from Form1 before the fill, so the load uses
            ' whatever that text box holds now.
            Me.ItemGroupTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ItemGroupTblTableAdapter.FillByBPMainItemCode(Me.DordaFenDBDataSet.ItemGroupTbl, ItemCode.Text)
            ' For numeric cells, the text total is converted back to a number on each add. Cells 5
            ' and 2.5 give "7.5".
            Dim TC As String = 0
            For i = 0 To Me.ItemGroupTblDataGridView.RowCount - 1
                TC = TC + Me.ItemGroupTblDataGridView.Rows(i).Cells(7).Value
            Next
            totalcosttxt.Text = TC
        Catch ex As System.Exception
            Timer1.Enabled = False
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        ' Turning the timer off here makes each enable run one load and total. If the fill or the
        ' sum throws, the error is shown and the timer is still turned off.
        Timer1.Enabled = False
    End Sub
End Class
