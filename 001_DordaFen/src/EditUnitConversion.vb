' Edits one unit conversion of an item, such as a box holding a number of pieces, with its barcode
' and its cost, retail, wholesale and MRP prices. On load it fills the unit list, takes the unit
' from the row selected in UnitConversionList and hides each price box that the user's UsrPrmiss
' row marks as Block. Text-change handlers recompute prices and captions as the user types. Saving
' checks the inputs, rejects a clashing main unit or barcode, rewrites the UnitConvertionHead row
' one column at a time, sets the item's cost rate, then refreshes UnitConversionList and closes.
Imports System.Data.SqlClient

Class EditUnitConversion
    ''' <summary>
    ''' Each connection and command pair belongs to one part of the form: con21 for the permission
    ''' lookups, con2, con3 and con4 for the three clash checks, and con for every update in
    ''' SaveBtn_Click.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Dim con4 As New SqlConnection
    Dim cmd4 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' drag is True only while the mouse button is held on MoveLbl; mousex and mousey keep the
    ''' cursor's offset from the form's top-left corner as it was when the button went down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Moves the form so the grab offset stays fixed: with Left 100 and the cursor at 150 on
    ''' MouseDown, mousex is 50, and a cursor at 300 puts Left at 250.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub EditUnitConversion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every connection in this form takes its connection string from Form1.DTConText.
        UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UnitTblTableAdapter.Fill(DordaFenDBDataSet.UnitTbl)
        ' Cells(2) of the selected row in UnitConversionList gives the starting unit, so that list
        ' must have a current row before this form loads.
        UnitCombo.Text = UnitConversionList.DataGridView1.CurrentRow.Cells(2).Value


        Dim priview1 As String
        con21.ConnectionString = Form1.DTConText.Text

        ' The connection object is reused for all four lookups, so it is closed first if still
        ' open, since Open on an open connection throws.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Reads the PView setting for the logged-in user (from MdiMainFrm.UserLBL) and the 'Show
        ' Cost Price' permission.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @userName and PVoucher = 'Show Cost Price'"
        cmd21.Parameters.AddWithValue("@userName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()

        ' With no matching row priview1 stays Nothing, which VB compares as an empty string, so
        ' the box stays visible; only the exact value Block hides it.
        If dr21.Read Then
            priview1 = dr21.Item(0).ToString
        End If
        con21.Close()
        If priview1 = "Block" Then
            CostTxt.Visible = False
        End If
        '---------------block prices--------------------

        Dim priview2 As String
        con21.ConnectionString = Form1.DTConText.Text

        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for 'Show Retail Price'; only RetailTxt depends on it.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @userName and PVoucher = 'Show Retail Price'"
        cmd21.Parameters.AddWithValue("@userName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr22 As SqlDataReader = cmd21.ExecuteReader()

        If dr22.Read Then
            priview2 = dr22.Item(0).ToString
        End If
        con21.Close()
        If priview2 = "Block" Then
            RetailTxt.Visible = False
        End If
        '---------------block prices--------------------

        Dim priview3 As String
        con21.ConnectionString = Form1.DTConText.Text

        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for 'Show Wholesale Price'; only WholesaleTxt depends on it.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @userName and PVoucher = 'Show Wholesale Price'"
        cmd21.Parameters.AddWithValue("@userName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr23 As SqlDataReader = cmd21.ExecuteReader()

        If dr23.Read Then
            priview3 = dr23.Item(0).ToString
        End If
        con21.Close()
        If priview3 = "Block" Then
            WholesaleTxt.Visible = False
        End If
        '---------------block prices--------------------

        Dim priview4 As String
        con21.ConnectionString = Form1.DTConText.Text

        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same lookup for 'Show MRP'; only MRPTxt depends on it.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @userName and PVoucher = 'Show MRP'"
        cmd21.Parameters.AddWithValue("@userName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr24 As SqlDataReader = cmd21.ExecuteReader()

        If dr24.Read Then
            priview4 = dr24.Item(0).ToString
        End If
        con21.Close()
        If priview4 = "Block" Then
            MRPTxt.Visible = False
        End If
        '---------------block prices--------------------
    End Sub

    ''' <summary>
    ''' Resizes the rectangle to cover the whole form each time it is activated, so it matches the
    ''' form's current size.
    ''' </summary>
    Private Sub EditUnitConversion_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Computed before any check, so a PcsTxt of zero gives Infinity here (NaN if cost is also
        ' zero); the save still stops at the completeness check below.
        UnitCostTXT.Text = Val(CostTxt.Text) / Val(PcsTxt.Text)
        '------------check errors-----------------------
        Dim firstQQq As String
        ' Only BoxTxt is tested, by its first and last characters; an empty box yields empty
        ' strings here and is left to the completeness check.
        firstQQq = BoxTxt.Text
        Dim trimfirstQQq0 As String = Microsoft.VisualBasic.Strings.Left(firstQQq, 1)


        Dim lastQQq As String
        lastQQq = BoxTxt.Text
        Dim trimlastQQq0 As String = Microsoft.VisualBasic.Strings.Right(lastQQq, 1)

        '-----------------------------
        Dim firstQQq1 As String
        firstQQq1 = BoxTxt.Text
        Dim trimfirstQQq1 As String = Microsoft.VisualBasic.Strings.Left(firstQQq1, 1)


        Dim lastQQq1 As String
        lastQQq1 = BoxTxt.Text
        Dim trimlastQQq1 As String = Microsoft.VisualBasic.Strings.Right(lastQQq1, 1)

        ' A main unit starting or ending with a space opens ErrorUnwantedSpaces and stops the save
        ' before any database work.
        If trimfirstQQq0 = " " Or trimlastQQq0 = " " Or trimfirstQQq1 = " " Or trimlastQQq1 = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If

        ' Val returns 0 for non-numeric text, so a PcsTxt such as abc is rejected like zero; a
        ' barcode box coloured LightPink also blocks saving.
        If ItemCodeTextBox.Text = "" Or ConvNameTxt.Text = "" Or ConvBarcode.Text = "" Or BoxTxt.Text = "" Or PcsTxt.Text = "" Or Val(PcsTxt.Text) = 0 Or UnitCombo.Text = "" Or CostTxt.Text = "" Or RetailTxt.Text = "" Or WholesaleTxt.Text = "" Or MRPTxt.Text = "" Or ConvBarcode.BackColor = Color.LightPink Then

            MsgForm.MsgLabel.Text = "Please Fill Completely"
            MsgForm.Show()
            MsgForm.TopMost = True


            Exit Sub
        End If

        '--------------------------check
        Dim Checkstring0 As String
        ' First clash check: whether this item already has a conversion with the typed main unit.
        con2.ConnectionString = Form1.DTConText.Text

        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ConvMainUnit FROM UnitConvertionHead WHERE ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd2.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd2.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd2.ExecuteNonQuery()
        Dim dr2 As SqlDataReader = cmd2.ExecuteReader()

        If dr2.Read Then
            Checkstring0 = dr2.Item(0).ToString
        End If
        con2.Close()

        ' A match is allowed only when the unit is unchanged from oldbox, because then the match
        ' is this row itself; renaming Box to Carton when Carton exists for the item stops here.
        If BoxTxt.Text = Checkstring0 And BoxTxt.Text <> oldbox.Text Then

            MsgForm.MsgLabel.Text = "This Conversion Already Exist."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        '--------------------------------------

        Dim Checkstring3 As String
        con3.ConnectionString = Form1.DTConText.Text

        If con3.State = ConnectionState.Open Then
            con3.Close()
        End If
        con3.Open()
        cmd3 = con3.CreateCommand
        cmd3.CommandType = CommandType.Text
        ' Searches barcodes across all conversions of every item, not only this one.
        cmd3.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @barcode"
        cmd3.Parameters.AddWithValue("@barcode", ConvBarcode.Text)
        cmd3.ExecuteNonQuery()
        Dim dr3 As SqlDataReader = cmd3.ExecuteReader()

        If dr3.Read Then
            Checkstring3 = dr3.Item(0).ToString
        End If
        con3.Close()

        ' Keeping the same barcode as oldbarcode passes, since the match is the row being edited.
        If ConvBarcode.Text = Checkstring3 And ConvBarcode.Text <> oldbarcode.Text Then

            MsgForm.MsgLabel.Text = "Barcode Already Exist in conversions."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        '-------------------------------------------------------
        Dim Checkstring1 As String
        con4.ConnectionString = Form1.DTConText.Text

        If con4.State = ConnectionState.Open Then
            con4.Close()
        End If
        con4.Open()
        cmd4 = con4.CreateCommand
        cmd4.CommandType = CommandType.Text
        ' Third check: the barcode must not belong to an item in ItemHeadTbl either, unless it is
        ' the unchanged barcode.
        cmd4.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @barcode"
        cmd4.Parameters.AddWithValue("@barcode", ConvBarcode.Text)
        cmd4.ExecuteNonQuery()
        Dim dr4 As SqlDataReader = cmd4.ExecuteReader()

        If dr4.Read Then
            Checkstring1 = dr4.Item(0).ToString
        End If
        con4.Close()

        If ConvBarcode.Text = Checkstring1 And ConvBarcode.Text <> oldbarcode.Text Then

            MsgForm.MsgLabel.Text = "Barcode Already Exist in items."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        '-------------------------------------
        Me.Cursor = Cursors.WaitCursor
        ' Stops a second click from starting another save while the updates run; it is enabled
        ' again before the list refresh.
        SaveBtn.Enabled = False
        '---------Update head----------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Renames the main unit from oldbox to the new text first, because every later update
        ' finds the row by the new BoxTxt and would match nothing if this ran later.
        cmd.CommandText = "Update UnitConvertionHead SET ConvMainUnit = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", oldbox.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        '---------------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Each following update writes one column of the same row; values are sent as text and the
        ' server converts them to the column types.
        cmd.CommandText = "Update UnitConvertionHead SET ConvtedUnit = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", PcsTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Stores the unit chosen in UnitCombo.
        cmd.CommandText = "Update UnitConvertionHead SET ConvUnitOfMessure = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", UnitCombo.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '----------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Stores the whole-conversion cost, not the per-piece cost in UnitCostTXT.
        cmd.CommandText = "Update UnitConvertionHead SET ConvCostPrice = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", CostTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update UnitConvertionHead SET ConvRetailPrice = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", RetailTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update UnitConvertionHead SET ConvWholesalePrice = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", WholesaleTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '--------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update UnitConvertionHead SET ConvMRP = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", MRPTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update UnitConvertionHead SET ConvBarcode = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        ' The barcode has already passed both clash checks above.
        cmd.Parameters.AddWithValue("@value", ConvBarcode.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------------
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' ConvNameTxt is kept as ConvName1 plus the main unit by BoxTxt_TextChanged unless the
        ' user edits it.
        cmd.CommandText = "Update UnitConvertionHead SET ConvItemName = @value where ConvMainUnit = @mainUnit and ConvItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", ConvNameTxt.Text)
        cmd.Parameters.AddWithValue("@mainUnit", BoxTxt.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        '-----------------------------
        con.ConnectionString = Form1.DTConText.Text
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Sets the item's own cost rate to the per-piece cost from the start of the save: a cost
        ' of 60 for 12 pieces stores 5.
        cmd.CommandText = "Update ItemHeadTbl SET ItemCostRate = @value where ItemCode = @itemCode"
        cmd.Parameters.AddWithValue("@value", UnitCostTXT.Text)
        cmd.Parameters.AddWithValue("@itemCode", ItemCodeTextBox.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        '----------------------------
        Me.Cursor = Cursors.Default
        SaveBtn.Enabled = True
        UnitConversionList.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Reloads the items whose unit is Unit Conversion so the list shows the saved values.
        UnitConversionList.ItemHeadTblTableAdapter.FillByItemUnit(UnitConversionList.DordaFenDBDataSet.ItemHeadTbl, "Unit Conversion")
        UnitConversionList.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Reloads conversions for the item code in Cells(1) of the item grid's selected row.
        UnitConversionList.UnitConvertionHeadTableAdapter.FillByConvItemCode(UnitConversionList.DordaFenDBDataSet.UnitConvertionHead, UnitConversionList.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)

        ' Sets the list's search mode and search text to this item's code.
        UnitConversionList.ComboBox1.Text = "Item Code Search"

        UnitConversionList.TextBox1.Text = ItemCodeTextBox.Text


        Me.Close()

    End Sub

    ''' <summary>
    ''' Puts the main unit name into the four price captions: a main unit of Carton gives Carton'S
    ''' Cost Price.
    ''' </summary>
    Private Sub BoxTxt_TextChanged(sender As Object, e As EventArgs) Handles BoxTxt.TextChanged
        Button12.Text = BoxTxt.Text & "'S Cost Price"
        Button13.Text = BoxTxt.Text & "'S Retail Price"
        Button14.Text = BoxTxt.Text & "'S WholeSale Price"
        Button15.Text = BoxTxt.Text & "'S MRP"
        ' With ConvName1 Soap and main unit Carton the conversion name becomes Soap Carton.
        ConvNameTxt.Text = ConvName1.Text & " " & BoxTxt.Text
    End Sub

    Private Sub PcsTxt_TextChanged(sender As Object, e As EventArgs) Handles PcsTxt.TextChanged
        ' Conversion cost is the per-piece figure in precentcost times the piece count: 5 and 12
        ' give 60.
        CostTxt.Text = Val(precentcost.Text) * Val(PcsTxt.Text)
    End Sub

    Private Sub CostTxt_TextChanged(sender As Object, e As EventArgs)
        UnitCostTXT.Text = Val(CostTxt.Text) / Val(PcsTxt.Text)
    End Sub

    ''' <summary>
    ''' Sets retail as cost plus a percentage markup on cost.
    ''' </summary>
    Private Sub RetailPer_TextChanged(sender As Object, e As EventArgs) Handles RetailPer.TextChanged
        ' A zero or non-numeric cost leaves RetailTxt as it is.
        If Val(CostTxt.Text) = 0 Then
            Exit Sub
        End If
        ' A zero percentage sets retail to 0, not to the cost.
        If Val(RetailPer.Text) = 0 Then
            RetailTxt.Text = 0
            Exit Sub
        End If
        Dim persnt0 As String
        ' With cost 200 and 25 percent the markup is 50, so RetailTxt becomes 250; the markup is
        ' held as text and read back with Val.
        persnt0 = Val(CostTxt.Text) * Val(RetailPer.Text) / 100
        RetailTxt.Text = Val(CostTxt.Text) + Val(persnt0)
    End Sub

    ''' <summary>
    ''' Same markup rule as retail, applied with WholeSalePer to WholesaleTxt.
    ''' </summary>
    Private Sub WholeSalePer_TextChanged(sender As Object, e As EventArgs) Handles WholeSalePer.TextChanged
        If Val(CostTxt.Text) = 0 Then
            Exit Sub
        End If
        If Val(WholeSalePer.Text) = 0 Then
            WholesaleTxt.Text = 0
            Exit Sub
        End If
        Dim persnt0 As String
        ' With cost 200 and 10 percent WholesaleTxt becomes 220.
        persnt0 = Val(CostTxt.Text) * Val(WholeSalePer.Text) / 100
        WholesaleTxt.Text = Val(CostTxt.Text) + Val(persnt0)
    End Sub

    ''' <summary>
    ''' Same markup rule again, applied with MRPPer to MRPTxt; zero cost leaves it and zero percent
    ''' sets it to 0.
    ''' </summary>
    Private Sub MRPPer_TextChanged(sender As Object, e As EventArgs) Handles MRPPer.TextChanged
        If Val(CostTxt.Text) = 0 Then
            Exit Sub
        End If
        If Val(MRPPer.Text) = 0 Then
            MRPTxt.Text = 0
            Exit Sub
        End If
        Dim persnt0 As String
        ' With cost 200 and 40 percent MRPTxt becomes 280.
        persnt0 = Val(CostTxt.Text) * Val(MRPPer.Text) / 100
        MRPTxt.Text = Val(CostTxt.Text) + Val(persnt0)
    End Sub
End Class
