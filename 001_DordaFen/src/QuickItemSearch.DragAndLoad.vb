' Sets up a searchable item list form that the user can drag by its MoveLbl label, with a button
' that saves grid edits back to the database. On load it reads three per-user settings from
' UsrPrmiss for the user in MdiMainFrm.UserLBL. Two of them can hide the cost and retail price
' columns. The third is copied into ShowCostCtrG for later use. The price columns also get a
' number format from MdiMainFrm.
Imports System.Data.SqlClient

Partial Public Class QuickItemSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repositions the form only while drag is set, keeping the cursor-to-corner offset saved on
    ''' MouseDown; e.g. Left 100 and cursor X 130 give mousex 30, so a cursor X of 200 puts Left at
    ''' 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        ' Screen cursor minus form position is used rather than e's coordinates, which are
        ' relative to the label, not the screen.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp

        ' Clearing drag makes later MouseMove events leave the form where it is.
        drag = False
        Me.Refresh()

    End Sub

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending grid edits into the dataset first, so UpdateAll writes
        ' them to the database.
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub QuickItemSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closing first avoids an exception from Open when the shared connection is still open.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' A row whose PView is exactly "Block" hides column 3, the cost price; any other value, or
        ' no row, leaves it visible.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and " & "PVoucher = 'Show Cost Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim showCostPrice As String
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        If DR21.Read Then
            showCostPrice = DR21.Item(0).ToString
        End If
        con21.Close()
        If showCostPrice = "Block" Then
            ItemHeadTblDataGridView.Columns(3).Visible = False

        End If

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for the retail price setting, which controls column 4.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and " & "PVoucher = 'Show Retail Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim showRetPrice As String
        Dim DR22 As SqlDataReader
        DR22 = cmd21.ExecuteReader
        If DR22.Read Then
            showRetPrice = DR22.Item(0).ToString
        End If
        con21.Close()
        If showRetPrice = "Block" Then
            ItemHeadTblDataGridView.Columns(4).Visible = False
        End If

        con24.ConnectionString = Form1.DTConText.Text
        If con24.State = ConnectionState.Open Then
            con24.Close()
        End If
        con24.Open()
        cmd24 = con24.CreateCommand
        cmd24.CommandType = CommandType.Text
        cmd24.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and " & "PVoucher = 'Show Hidden Cost Price On Ctrl G'"
        cmd24.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd24.ExecuteNonQuery()
        Dim DR23 As SqlDataReader
        DR23 = cmd24.ExecuteReader
        If DR23.Read Then
            ' Stored as text on ShowCostCtrG rather than applied here; nothing else in this
            ' handler reads it.
            ShowCostCtrG.Text = DR23.Item(0).ToString
        End If
        con24.Close()

        ' The text box content is used directly as the .NET format string for both price columns.
        Dim decimalP As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        ItemHeadTblDataGridView.Columns(3).DefaultCellStyle.Format = decimalP
        ItemHeadTblDataGridView.Columns(4).DefaultCellStyle.Format = decimalP

    End Sub

    Private Sub FillByItemNameToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemNameToolStripButton.Click
        ' Fill errors show a message box instead of escaping the click handler.
        Try
            Me.ItemHeadTblTableAdapter.FillByItemName(Me.DordaFenDBDataSet.ItemHeadTbl, ItemNameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
