' Lets the user move the borderless form by dragging a panel, fills lookup tables from the
' database when the form loads, and saves edits to the single-transaction table. Load points each
' table adapter at the connection string held in Form1's DTConText box before any Fill or save
' uses it.
Imports Microsoft.Reporting.WinForms
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        ' Keeps the cursor's offset from the form corner fixed: with Left 100 and cursor X 150,
        ' mousex is 50, so cursor X 200 moves Left to 150.
        If drag = True Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits and EndEdit pushes the current row into the
        ' dataset, so UpdateAll sees them.
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ImportingFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each connection string is set before that adapter's Fill, because Fill opens the
        ' connection.
        Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)


        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Grids stay hidden and both buttons stay disabled until later steps enable them.
        TransactionSingleTBLDataGridView.Visible = False
        TransactionsTBLDataGridView1.Visible = False
        ProcessBtn.Enabled = False
        ImportAgainBtn.Enabled = False
        Me.TopMost = True
    End Sub

    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ImpQotBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub JobcardBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReceiptNoteBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SalesBtn_Click(sender As Object, e As EventArgs)

    End Sub
End Class
