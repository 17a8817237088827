' Loads the item and tax tables into a bound grid and lets the user filter it. It recomputes sale,
' wholesale, MRP and min/max rates from grid column 6 using entered percentages, and saves the
' edits back through the table adapter manager. A separate bulk path writes new tax percentages
' and a new tax class straight into the database for every item of one tax class. Two timers close
' the form when a permission lookup returns "Block": one checks the MDI form's permission rows,
' the other checks the value read by a direct query at load. Two password boxes switch the bulk
' buttons on or off through IsAdminPassword.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Public Class PriceUpdaterFrm

    ''' <summary>
    ''' Connection and command used only by the permission query in PriceUpdaterFrm_Load.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Shared by the six UPDATE steps of UpdateTaxBtn_Click; cmd is replaced by a new command at
    ''' each step.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' Drag state shared by the three MoveLbl handlers. mousex and mousey hold the cursor's offset
    ''' from the form's top-left, taken at mouse down, so the form keeps that offset while moving.
    ''' Example: Left 100 and cursor X 130 give mousex 30, so a cursor at 200 sets Left to 170.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value, EndEdit pushes the current row's edit
    ''' into the DataSet, and UpdateAll then writes all changed tables. Without EndEdit, the row
    ''' being edited would not be included in the save.
    ''' </summary>
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub PriceUpdaterFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Writes the current Windows user's short date pattern as dd/MM/yyyy on every load, which
        ' changes date display for that user account beyond this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Both adapters must get the connection string from Form1.DTConText before Fill runs.
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        ItemSearchModeComboBox.Text = "Item Name Search"

        ' Narrows the MDI form's shared permission binding source to this user and the 'Show Cost
        ' Price' entry. The filter stays on that binding source after this method ends, and Timer1
        ' later replaces it.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Show Cost Price'"
        ' The third cell of the matched row holds the permission value. If no row matches,
        ' CurrentRow is Nothing and column 6 stays visible.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            ItemHeadTblDataGridView.Columns(6).Visible = False
        End If
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Reads the 'Price Updater' permission for the logged-in user into newpermission, which
        ' PermissionTimer checks. If no row exists, newpermission keeps whatever text it already
        ' had.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Price Updater'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR2 As SqlDataReader = cmd21.ExecuteReader
        If DR2.Read Then
            newpermission.Text = DR2.Item(0).ToString()
        End If
        ' Closing the connection also ends the open reader.
        con21.Close()

    End Sub

    Private Sub SearchText2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchText2.TextChanged

        ' Any error while building or applying the filter jumps to L0, so the previous filter
        ' stays in place and no message appears.
        On Error GoTo L0
        ' Only one of these mode strings can match the combo text. Any other text leaves the
        ' filter unchanged. Single quotes are doubled so the typed text stays inside the filter's
        ' string literal: O'Neil becomes 'O''Neil'. The % on both sides matches the text anywhere
        ' in the field.
        If ItemSearchModeComboBox.Text = "Item Name Search" Then
            ItemHeadTblBindingSource.Filter = "ItemName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ' Barcode mode uses equality, so only a complete barcode selects a row.
            ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & SearchText2.Text.Replace("'", "''") & "'"
        End If
        If ItemSearchModeComboBox.Text = "Def Language Search" Then
            ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Description Search" Then
            ItemHeadTblBindingSource.Filter = "ItemDescription Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Category Search" Then
            ItemHeadTblBindingSource.Filter = "ItemCategory Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Manufacturer Search" Then
            ItemHeadTblBindingSource.Filter = "ItemManufacturer Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Rack Search" Then
            ItemHeadTblBindingSource.Filter = "ItemRack Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If

        If ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Then
            ItemHeadTblBindingSource.Filter = "ItemTAXClass Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
L0:
    End Sub

    Private Sub PriceUpdaterFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Stretches the rectangle shape over the whole form again on each activation, so it
        ' follows any size change.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' The MDI form's format string is applied to the base column 6 and the three computed rate
        ' columns 7 to 9. Example: "N2" shows 12.5 as 12.50.
        Dim numberDisplayFormat As String = MdiMainFrm.ComDesimalPlsTextBox.Text

        ItemHeadTblDataGridView.Columns(6).DefaultCellStyle.Format = numberDisplayFormat
        ItemHeadTblDataGridView.Columns(7).DefaultCellStyle.Format = numberDisplayFormat
        ItemHeadTblDataGridView.Columns(8).DefaultCellStyle.Format = numberDisplayFormat
        ItemHeadTblDataGridView.Columns(9).DefaultCellStyle.Format = numberDisplayFormat

        SearchText2.Focus()


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same save sequence as the navigator button, followed by a confirmation message.
    ''' </summary>
    Private Sub SaveBtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Updated")
    End Sub

    ''' <summary>
    ''' Bulk rewrite of every item whose ItemTAXClass equals oldtaxclass. Each percentage column
    ''' gets its own UPDATE on a freshly opened connection. These statements run one after another
    ''' with no transaction, so a failure partway leaves the earlier columns already changed.
    ''' </summary>
    Private Sub UpdateTaxBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTaxBtn.Click
        Me.Cursor = Cursors.WaitCursor
        UpdateTaxBtn.Enabled = False
        Try

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemPurchaseVatPer = @Value Where ItemTAXClass = @OldTaxClass;"
        ' Val takes the leading numeric part of the text and gives 0 for non-numeric text. CStr
        ' then sends it as a string parameter. Example: "18%" becomes "18" and "abc" becomes "0".
        cmd.Parameters.AddWithValue("@Value", CStr(Val(PurchaseVATPerTextBox.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemSalesVatPer = @Value Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@Value", CStr(Val(SalesVatPerTextBox.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemSGSTPer = @Value Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@Value", CStr(Val(SGSTPerTextBox.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemCGSTPer = @Value Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@Value", CStr(Val(CGSTPerTextBox.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemIGSTPer = @Value Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@Value", CStr(Val(IGSTPerTextBox.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update ItemHeadTbl SET ItemCESSPer = @Value Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@Value", CStr(Val(CessPerTextBox1.Text)))
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' The class rename must come last, because every earlier statement finds rows by the old
        ' class. Renaming first would make those statements match nothing.
        cmd.CommandText = "Update ItemHeadTbl SET ItemTAXClass = @NewTaxClass Where ItemTAXClass = @OldTaxClass;"
        cmd.Parameters.AddWithValue("@NewTaxClass", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@OldTaxClass", oldtaxclass.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        Finally
            If con.State = ConnectionState.Open Then con.Close()
            Me.Cursor = Cursors.Default
            UpdateTaxBtn.Enabled = True
        End Try
        MsgBox("Successfully Updated.")
        ' Closes the form without refilling the DataSet, so the grid never shows the new values.
        Close()
    End Sub

    ''' <summary>
    ''' Runs the 'Price Updater' check against the MDI form's permission rows and closes the form on
    ''' "Block". Both the normal path and the error path reach L0, so the timer stops after its
    ''' first tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        On Error GoTo L0
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Price Updater'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
        End If
L0:
        Timer1.Enabled = False
    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the product list as an MDI child and passes the code from cell 0 of the current row.
    ''' The search mode is set before the search text.
    ''' </summary>
    Private Sub ItemHeadTblDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemHeadTblDataGridView.DoubleClick
        ProductListFrm.MdiParent = MdiMainFrm
        ProductListFrm.Show()
        ProductListFrm.ItemSearchModeComboBox.Text = "Item Code Search"
        ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
    End Sub

    ''' <summary>
    ''' When min/max is Enabled, both the min and max percentages must be non-zero before anything
    ''' changes.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        If MinMaxStatusCmb.Text = "Enabled" And (Val(minratepercentage.Text) = 0 Or Val(maxratepercentage.Text) = 0) Then
            MsgBox("Please Enter Minium Rate % Or Maximum Rate %")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Button8.Enabled = False

        Dim i As Integer = 0
        ' Goes through the grid rows, which are the rows left by the current search filter. Rows
        ' whose column 6 is blank or zero are skipped. Each target equals base + base × percentage
        ' / 100, so base 200 with srpercentage 25 gives 50 and column 7 becomes 250. A zero
        ' percentage leaves its column unchanged. Results stay in the grid and DataSet until one
        ' of the save buttons is pressed.
        For i = 0 To ItemHeadTblDataGridView.RowCount - 1
            If Not Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) = 0 Then

                If Not Val(srpercentage.Text) = 0 Then
                    ' The increment is stored as a string and read back with Val before it is
                    ' added.
                    Dim ItemSaleRatePer As String = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) * Val(srpercentage.Text) / 100
                    ItemHeadTblDataGridView.Rows(i).Cells(7).Value = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) + Val(ItemSaleRatePer)
                End If

                If Not Val(wsrpercentage.Text) = 0 Then
                    Dim ItemWholesaleRatePer As String = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) * Val(wsrpercentage.Text) / 100
                    ItemHeadTblDataGridView.Rows(i).Cells(8).Value = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) + Val(ItemWholesaleRatePer)
                End If

                If Not Val(mrppercentage.Text) = 0 Then
                    Dim ItemMRPRatePer As String = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) * Val(mrppercentage.Text) / 100
                    ItemHeadTblDataGridView.Rows(i).Cells(9).Value = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) + Val(ItemMRPRatePer)
                End If

                ' When Enabled, columns 19 and 20 get the min and max rates from the same formula
                ' and column 18 is set to "Enabled". Otherwise both rates are set to 0 and column
                ' 18 is marked "Disabled".
                If MinMaxStatusCmb.Text = "Enabled" Then
                    If Not Val(minratepercentage.Text) = 0 Then
                        Dim ItemMinRatePer As String = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) * Val(minratepercentage.Text) / 100
                        ItemHeadTblDataGridView.Rows(i).Cells(19).Value = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) + Val(ItemMinRatePer)
                    End If
                    If Not Val(maxratepercentage.Text) = 0 Then
                        Dim ItemMaxRatePer As String = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) * Val(maxratepercentage.Text) / 100
                        ItemHeadTblDataGridView.Rows(i).Cells(20).Value = Val(ItemHeadTblDataGridView.Rows(i).Cells(6).Value) + Val(ItemMaxRatePer)
                    End If
                    ItemHeadTblDataGridView.Rows(i).Cells(18).Value = "Enabled"
                Else
                    ItemHeadTblDataGridView.Rows(i).Cells(19).Value = 0
                    ItemHeadTblDataGridView.Rows(i).Cells(20).Value = 0
                    ItemHeadTblDataGridView.Rows(i).Cells(18).Value = "Disabled"
                End If
            End If
        Next
        Me.Cursor = Cursors.Default
        Button8.Enabled = True
    End Sub

    ''' <summary>
    ''' Same rate calculation as Button8_Click, applied to the current row only.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs)
        If Not Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) = 0 Then

            If Not Val(srpercentage.Text) = 0 Then
                Dim ItemSaleRatePer As String = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) * Val(srpercentage.Text) / 100
                ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) + Val(ItemSaleRatePer)
            End If

            If Not Val(wsrpercentage.Text) = 0 Then
                Dim ItemWholesaleRatePer As String = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) * Val(wsrpercentage.Text) / 100
                ItemHeadTblDataGridView.CurrentRow.Cells(8).Value = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) + Val(ItemWholesaleRatePer)
            End If

            If Not Val(mrppercentage.Text) = 0 Then
                Dim ItemMRPRatePer As String = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) * Val(mrppercentage.Text) / 100
                ItemHeadTblDataGridView.CurrentRow.Cells(9).Value = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) + Val(ItemMRPRatePer)
            End If

            If MinMaxStatusCmb.Text = "Enabled" Then
                If Not Val(minratepercentage.Text) = 0 Then
                    Dim ItemMinRatePer As String = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) * Val(minratepercentage.Text) / 100
                    ItemHeadTblDataGridView.CurrentRow.Cells(19).Value = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) + Val(ItemMinRatePer)
                End If
                If Not Val(maxratepercentage.Text) = 0 Then
                    Dim ItemMaxRatePer As String = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) * Val(maxratepercentage.Text) / 100
                    ItemHeadTblDataGridView.CurrentRow.Cells(20).Value = Val(ItemHeadTblDataGridView.CurrentRow.Cells(6).Value) + Val(ItemMaxRatePer)
                End If
                ItemHeadTblDataGridView.CurrentRow.Cells(18).Value = "Enabled"
            Else
                ItemHeadTblDataGridView.CurrentRow.Cells(19).Value = 0
                ItemHeadTblDataGridView.CurrentRow.Cells(20).Value = 0
                ItemHeadTblDataGridView.CurrentRow.Cells(18).Value = "Disabled"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Acts on the value read by the load-time query. On "Block" it stops the timer, shows a
    ''' message and closes the form. In every other case the timer is disabled after this first
    ''' tick.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Checking the box hides columns 3–5 and 10–20, which leaves columns 0–2 and the price columns
    ''' 6–9. Unchecking shows them again. Column 6 is not touched here, so hiding it for cost-price
    ''' permission still holds.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ItemHeadTblDataGridView.Columns(3).Visible = False
            ItemHeadTblDataGridView.Columns(4).Visible = False
            ItemHeadTblDataGridView.Columns(5).Visible = False

            ItemHeadTblDataGridView.Columns(10).Visible = False
            ItemHeadTblDataGridView.Columns(11).Visible = False
            ItemHeadTblDataGridView.Columns(12).Visible = False
            ItemHeadTblDataGridView.Columns(13).Visible = False
            ItemHeadTblDataGridView.Columns(14).Visible = False
            ItemHeadTblDataGridView.Columns(15).Visible = False
            ItemHeadTblDataGridView.Columns(16).Visible = False
            ItemHeadTblDataGridView.Columns(17).Visible = False
            ItemHeadTblDataGridView.Columns(18).Visible = False
            ItemHeadTblDataGridView.Columns(19).Visible = False
            ItemHeadTblDataGridView.Columns(20).Visible = False
        Else
            ItemHeadTblDataGridView.Columns(3).Visible = True
            ItemHeadTblDataGridView.Columns(4).Visible = True
            ItemHeadTblDataGridView.Columns(5).Visible = True

            ItemHeadTblDataGridView.Columns(10).Visible = True
            ItemHeadTblDataGridView.Columns(11).Visible = True
            ItemHeadTblDataGridView.Columns(12).Visible = True
            ItemHeadTblDataGridView.Columns(13).Visible = True
            ItemHeadTblDataGridView.Columns(14).Visible = True
            ItemHeadTblDataGridView.Columns(15).Visible = True
            ItemHeadTblDataGridView.Columns(16).Visible = True
            ItemHeadTblDataGridView.Columns(17).Visible = True
            ItemHeadTblDataGridView.Columns(18).Visible = True
            ItemHeadTblDataGridView.Columns(19).Visible = True
            ItemHeadTblDataGridView.Columns(20).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the admin check, including its database query, on every keystroke. The bulk tax button
    ''' is enabled only while the text matches an Admin password.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If IsAdminPassword(TextBox1.Text) Then
            UpdateTaxBtn.Enabled = True
        Else
            UpdateTaxBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same admin gate for the rate-recalculation button Button8.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If IsAdminPassword(TextBox2.Text) Then
            Button8.Enabled = True
        Else
            Button8.Enabled = False
        End If
    End Sub

    ' The bulk updates here and UpdateDB's update from a chosen step unlock with the password of an
    ' Admin account, compared as the login compares it.
    Friend Shared Function IsAdminPassword(word As String) As Boolean
        ' The adapter opens its own connection from the connection string and closes it after
        ' Fill. Role and password go into the query, with the password passed as a parameter. The
        ' returned rows are then compared to word again in VB. An empty result gives False.
        Dim admins As New DataTable()
        Using adp As New SqlDataAdapter("SELECT Password FROM UserAcc2 WHERE UserRoll = 'Admin' AND Password = @Password", Form1.DTConText.Text)
            adp.SelectCommand.Parameters.AddWithValue("@Password", word)
            adp.Fill(admins)
        End Using
        Return admins.Select().Any(Function(r) r("Password").ToString = word)
    End Function
End Class
