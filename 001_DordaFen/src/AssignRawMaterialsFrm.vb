''' <summary>
''' Assigns raw materials to a finished item: its recipe rows in ItemGroupTbl (BPMainItemCode =
''' the finished item's code), one per raw material with the quantity used for one unit, the
''' material's cost rate and rate x quantity, the rows FinishedGoodsFrm and Production vouchers
''' work with. Saving replaces the item's rows, as a Production voucher does.
''' </summary>
Public Class AssignRawMaterialsFrm

    ''' <summary>
    ''' Every item from ItemHeadTbl, sorted by name; each combo box gets its own DataView of it, so
    ''' picking in one box does not move the other.
    ''' </summary>
    Private Items As New DataTable
    ''' <summary>
    ''' Holds the recipe rows of the selected finished item and is bound to RawGrid. Its column
    ''' order (name, code, quantity, unit, rate, total) comes from the SELECT below, and
    ''' AddBtn_Click adds rows in that same order.
    ''' </summary>
    Private Recipe As New DataTable

    Private Sub AssignRawMaterialsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim da As New SqlClient.SqlDataAdapter("SELECT ItemName, ItemCode, ItemUnit, ItemCostRate FROM ItemHeadTbl ORDER BY ItemName", con)
            da.Fill(Items)
        End Using
        For Each Cmb As ComboBox In {FinishedCmb, RawCmb}
            Cmb.DisplayMember = "ItemName"
            Cmb.ValueMember = "ItemCode"
            Cmb.DataSource = New DataView(Items)
            ' Both boxes start with nothing chosen; for FinishedCmb the change handler then shows
            ' an empty grid.
            Cmb.SelectedIndex = -1
        Next
    End Sub

    Private Sub FinishedCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FinishedCmb.SelectedIndexChanged
        ' A new table on each change drops any unsaved edits made for the previous item. With no
        ' selection it stays empty and has no columns.
        Recipe = New DataTable
        If FinishedCmb.SelectedIndex >= 0 Then
            Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
                Dim cmd As SqlClient.SqlCommand = con.CreateCommand
                cmd.CommandText = "SELECT GPItemName, GPItemCode, GPQty, GPUnit, GPRate, TotalRate FROM ItemGroupTbl WHERE BPMainItemCode = @Main ORDER BY GRPID"
                cmd.Parameters.AddWithValue("@Main", FinishedCmb.SelectedValue)
                Dim da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(Recipe)
            End Using
        End If
        RawGrid.DataSource = Recipe
        ShowTotal()
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' Val takes the leading number of the text, so "abc" gives 0 and "3kg" gives 3; a zero or
        ' negative quantity is refused.
        If FinishedCmb.SelectedIndex < 0 Or RawCmb.SelectedIndex < 0 Or Val(QtyTxt.Text) <= 0 Then
            MsgBox("Select the finished item, the raw material and its quantity.")
            Exit Sub
        End If
        If Convert.ToString(RawCmb.SelectedValue) = Convert.ToString(FinishedCmb.SelectedValue) Then
            MsgBox("An item cannot be its own raw material.")
            Exit Sub
        End If
        Dim Item As DataRowView = CType(RawCmb.SelectedItem, DataRowView)
        ' A material with no cost rate is costed at 0. Example: rate 2.50 and quantity 4 give a
        ' TotalRate of 10.00.
        Dim Rate As Decimal = If(IsDBNull(Item("ItemCostRate")), 0D, CDec(Item("ItemCostRate")))
        Dim Qty As Decimal = CDec(Val(QtyTxt.Text))
        ' A material listed again takes the new quantity.
        For Each r As DataRow In Recipe.Select("GPItemCode = '" & Convert.ToString(Item("ItemCode")).Replace("'", "''") & "'")
            r.Delete()
        Next
        Recipe.Rows.Add(Item("ItemName"), Item("ItemCode"), Qty, Item("ItemUnit"), Rate, Rate * Qty)
        ' Accepting the changes removes the deleted rows from Rows, so grid indexes match
        ' Recipe.Rows and ShowTotal never reads a deleted row.
        Recipe.AcceptChanges()
        QtyTxt.Text = ""
        ShowTotal()
    End Sub

    Private Sub RemoveBtn_Click(sender As Object, e As EventArgs) Handles RemoveBtn.Click
        If RawGrid.CurrentRow Is Nothing Then Exit Sub
        ' The grid row index is used as the table row index; they match while the grid shows
        ' Recipe in table order.
        Recipe.Rows(RawGrid.CurrentRow.Index).Delete()
        Recipe.AcceptChanges()
        ShowTotal()
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If FinishedCmb.SelectedIndex < 0 Then
            MsgBox("Select the finished item.")
            Exit Sub
        End If
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Using tx As SqlClient.SqlTransaction = con.BeginTransaction()
                ' Old rows are deleted and the current ones inserted in one transaction. If any
                ' insert throws, the transaction is disposed without a commit and rolled back, so
                ' the stored recipe stays as it was.
                Dim cmd As New SqlClient.SqlCommand("DELETE FROM ItemGroupTbl WHERE BPMainItemCode = @Main", con, tx)
                cmd.Parameters.AddWithValue("@Main", FinishedCmb.SelectedValue)
                cmd.ExecuteNonQuery()
                ' An empty Recipe only deletes, leaving the item with no raw materials.
                For Each r As DataRow In Recipe.Rows
                    cmd = New SqlClient.SqlCommand("INSERT INTO ItemGroupTbl (GPItemName, GPItemCode, GPQty, GPUnit, GPRate, BPMainItemCode, TotalRate) VALUES (@Name, @Code, @Qty, @Unit, @Rate, @Main, @Total)", con, tx)
                    cmd.Parameters.Add("@Name", SqlDbType.VarChar).Value = r("GPItemName")
                    cmd.Parameters.Add("@Code", SqlDbType.VarChar).Value = r("GPItemCode")
                    cmd.Parameters.Add("@Qty", SqlDbType.Money).Value = r("GPQty")
                    cmd.Parameters.Add("@Unit", SqlDbType.VarChar).Value = r("GPUnit")
                    cmd.Parameters.Add("@Rate", SqlDbType.Money).Value = r("GPRate")
                    cmd.Parameters.Add("@Main", SqlDbType.VarChar).Value = FinishedCmb.SelectedValue
                    cmd.Parameters.Add("@Total", SqlDbType.Money).Value = r("TotalRate")
                    cmd.ExecuteNonQuery()
                Next
                tx.Commit()
            End Using
        End Using
        MsgBox("Saved")
    End Sub

    Private Sub ShowTotal()
        Dim Total As Decimal = 0
        For Each r As DataRow In Recipe.Rows
            If Not IsDBNull(r("TotalRate")) Then Total += CDec(r("TotalRate"))
        Next
        ' Sums TotalRate over all rows and skips nulls; row totals of 10.00 and 3.25 show as "Cost
        ' of one unit: 13.25".
        TotalLbl.Text = "Cost of one unit: " & Total.ToString("0.00")
    End Sub
End Class
