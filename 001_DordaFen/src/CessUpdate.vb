' Sets one cess percentage on every row of ItemHeadTbl and TaxHeadTbl, then reloads those tables
' on TaxClassListFrm and closes. The item table is updated first on con13, then the tax table on
' con14, both using the connection text from Form1.DTConText. Dragging MoveLbl moves the form by
' keeping the cursor's offset from the form's top-left corner, which is captured on mouse down.
Imports System.Data.SqlClient

Public Class CessUpdate

    Dim con13 As New SqlConnection
    Dim cmd13 As New SqlCommand
    Dim con14 As New SqlConnection
    Dim cmd14 As New SqlCommand
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True

        ' The stored offset keeps the grip point fixed: with the cursor at X=500 and Left=420,
        ' mousex=80, so moving the cursor to 600 puts Left at 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub CessUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CessUpdate_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape over the whole form on every activation, so it tracks the form's
        ' current size.
        With RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub ceccupdallbtn_Click(sender As Object, e As EventArgs) Handles ceccupdallbtn.Click
        ' Only empty text is rejected; the text goes into the parameter unchanged, so any
        ' conversion to the column type happens at the server.
        If cessupdalltxt.Text = "" Then
            MsgBox("Please Enter Cess%")
        Else
            If con13.State = ConnectionState.Open Then
                con13.Close()
            End If
            con13.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            Try
                con13.Open()
                cmd13 = con13.CreateCommand
                cmd13.CommandType = CommandType.Text
                ' There is no WHERE clause, so every item row gets the same percentage.
                cmd13.CommandText = "Update ItemHeadTbl SET ItemCESSPer = @CessPer;"
                cmd13.Parameters.AddWithValue("@CessPer", cessupdalltxt.Text)
                cmd13.ExecuteNonQuery()
            Catch ex As SqlException
                MsgBox(ex.Message)
                ' Returning here leaves TaxHeadTbl untouched, and Finally still closes con13.
                Exit Sub
            Finally
                con13.Close()
            End Try

            con14.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con14.State = ConnectionState.Open Then
                con14.Close()
            End If
            ' There is no Catch here, so a failure on this update leaves the handler after
            ' ItemHeadTbl has already changed.
            Try
                con14.Open()
                cmd14 = con14.CreateCommand
                cmd14.CommandType = CommandType.Text
                cmd14.CommandText = "Update TaxHeadTbl SET CessPer = @CessPer;"
                cmd14.Parameters.AddWithValue("@CessPer", cessupdalltxt.Text)
                cmd14.ExecuteNonQuery()
            Finally
                con14.Close()
            End Try
            MsgBox("Successfully Updated.")
            ' Refilling the list form's dataset shows the new percentages there; this connection
            ' string has no Persist Security Info suffix.
            TaxClassListFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TaxClassListFrm.TaxHeadTblTableAdapter.Fill(TaxClassListFrm.DordaFenDBDataSet.TaxHeadTbl)
            TaxClassListFrm.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TaxClassListFrm.ItemHeadTblTableAdapter.Fill(TaxClassListFrm.DordaFenDBDataSet.ItemHeadTbl)
            Me.Close()
        End If
    End Sub
End Class
