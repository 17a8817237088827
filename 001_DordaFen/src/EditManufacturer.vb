''' <summary>
''' Renames a manufacturer chosen on ManufacturerList, which puts the current name into both
''' NewManufacturer and OldManufacturer. The transaction lines, items and the manufacturer row take
''' the new name, as EditRack does for racks.
''' </summary>
Public Class EditManufacturer

    ''' <summary>
    ''' drag is True only from a MouseDown on MoveLbl until the matching MouseUp, and mousex and
    ''' mousey keep the cursor's offset from the form's top-left corner for that drag.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewManufacturer_TextChanged(sender As Object, e As EventArgs) Handles NewManufacturer.TextChanged
        ' This removes double quotes, single quotes, !, %, * and backticks as they are typed or
        ' pasted. When something is removed, the new Text raises TextChanged again, and that pass
        ' finds nothing left to change.
        NewManufacturer.Text = System.Text.RegularExpressions.Regex.Replace(NewManufacturer.Text, "[""'!%*`]", "")
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' This is checked before the empty test, so a name of only spaces, or one such as "Steel
        ' ", gets the spaces dialog rather than the fill message.
        If NewManufacturer.Text <> NewManufacturer.Text.Trim Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If
        If NewManufacturer.Text = "" Then
            MsgBox("Please Fill Compleately")
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "Select ManufacturerName FROM ManufacturerTbl WHERE ManufacturerName = @ManufacturerName"
            cmd.Parameters.AddWithValue("@ManufacturerName", NewManufacturer.Text)
            ' And does not short-circuit, so the query runs even when the name is unchanged, and
            ' that case is still accepted. A change only in letter case makes the texts differ, so
            ' the query may then find the old row itself.
            If NewManufacturer.Text <> OldManufacturer.Text And cmd.ExecuteScalar() IsNot Nothing Then
                MsgBox("This Manufacturer Already Exist.")
                Exit Sub
            End If

            ' Each table is updated by its own command with no transaction around them, so an
            ' error part way leaves the earlier tables already holding the new name.
            For Each Sql As String In {"Update TransactionsTBL SET MManufacturer = @New where MManufacturer = @Old",
                                       "Update ItemHeadTbl SET ItemManufacturer = @New where ItemManufacturer = @Old",
                                       "Update ManufacturerTbl SET ManufacturerName = @New where ManufacturerName = @Old"}
                ' A fresh command for each statement keeps @New and @Old from being added twice to
                ' one parameter collection.
                cmd = con.CreateCommand
                cmd.CommandText = Sql
                cmd.Parameters.AddWithValue("@New", NewManufacturer.Text)
                cmd.Parameters.AddWithValue("@Old", OldManufacturer.Text)
                cmd.ExecuteNonQuery()
            Next
        End Using

        If ManufacturerList.Visible = True Then
            ManufacturerList.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ManufacturerList.ManufacturerTblTableAdapter.Fill(ManufacturerList.DordaFenDBDataSet.ManufacturerTbl)
        End If
        MsgBox("Updated")
        Me.Close()
    End Sub
End Class
