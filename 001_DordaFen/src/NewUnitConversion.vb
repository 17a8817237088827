' Dialog for defining a unit conversion for an item, a larger unit made of a given number of
' pieces, with its barcode and prices, saved as a row in UnitConvertionHead. The price boxes are
' kept in step by chained TextChanged handlers: the pieces count sets the total cost, the cost
' sets the per-piece cost, and each percentage box derives its price from the cost. Both save
' buttons run the same sequence: reject spaces at the ends of the unit name, reject a barcode
' already in UnitConvertionHead or ItemHeadTbl, check required fields, insert the row, then write
' the per-piece cost back to the item's ItemCostRate. Save closes the form afterwards, while Save
' and New rebuilds every control and reloads. Connection strings are read from the DTConText boxes
' on Form1 and MdiMainFrm each time they are needed.
Imports System.Data.SqlClient

Public Class NewUnitConversion
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand

    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the borderless form by MoveLbl: mousex/mousey hold the cursor's offset
    ''' from the form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Keeps the grab offset fixed while dragging, e.g. Left 100 and cursor X 130 on mouse down
        ' give mousex 30, so a cursor at X 200 puts Left at 170.
        If drag Then
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints once the drag ends so areas uncovered by the move are redrawn.
        Me.Refresh()
    End Sub

    Private Sub NewUnitConversion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string must be set before Fill, because Fill opens its
        ' connection with whatever string it holds.
        Me.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub BoxTxt_TextChanged(sender As Object, e As EventArgs) Handles BoxTxt.TextChanged
        ' Button captions and the conversion name follow the unit name, e.g. ConvName1 "Soap" and
        ' BoxTxt "Box" give "Soap Box" and "Box'S Cost Price".
        Button12.Text = BoxTxt.Text + "'S Cost Price"
        Button13.Text = BoxTxt.Text + "'S Retail Price"
        Button14.Text = BoxTxt.Text + "'S WholeSale Price"
        Button15.Text = BoxTxt.Text + "'S MRP"
        ConvNameTxt.Text = ConvName1.Text + " " + BoxTxt.Text
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Per-piece cost is cost divided by pieces, e.g. 120 / 12 gives 10; Val turns blank or
        ' non-numeric text into 0, and with 0 pieces the Double division yields no usable number,
        ' but that case is rejected by the fill check below before any value reaches the database.
        UnitCostTXT.Text = Val(CostTxt.Text) / (Val(PcsTxt.Text))

        Dim firstlett As String
        Dim endlet As String
        firstlett = Microsoft.VisualBasic.Strings.Left(BoxTxt.Text, 1)
        endlet = Microsoft.VisualBasic.Strings.Right(BoxTxt.Text, 1)

        ' Only one leading or one trailing space is checked; an empty BoxTxt gives empty strings
        ' here and passes, and is caught later by the fill check.
        If firstlett = " " Or endlet = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
        Else

            Dim ConvBarCheck As String
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            ' ConvBarCheck stays Nothing unless the reader returns a row, so a non-Nothing value
            ' means the barcode is already used by another conversion.
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", ConvBarcode.Text)
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader
            DR = cmd2.ExecuteReader

            If DR.Read Then
                ConvBarCheck = DR(0).ToString
            End If
            ' Closing the connection also ends the open reader, which has to be finished before
            ' the connection is reused.
            con2.Close()

            If ConvBarCheck IsNot Nothing Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                Dim ItemBarCheck As String
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()

                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                ' The same barcode is also looked up among item barcodes, so a conversion barcode
                ' cannot duplicate an item's own barcode.
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", ConvBarcode.Text)
                cmd3.ExecuteNonQuery()
                Dim DR2 As SqlDataReader
                DR2 = cmd3.ExecuteReader

                If DR2.Read Then
                    ItemBarCheck = DR2(0).ToString
                End If
                con3.Close()

                If ItemBarCheck IsNot Nothing Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    ' Blank price boxes are filled with 0 so that a missing price does not fail
                    ' the completeness check below.
                    If CostTxt.Text = "" Then
                        CostTxt.Text = 0
                    End If
                    If RetailTxt.Text = "" Then
                        RetailTxt.Text = 0
                    End If
                    If WholesaleTxt.Text = "" Then
                        WholesaleTxt.Text = 0
                    End If
                    If MRPTxt.Text = "" Then
                        MRPTxt.Text = 0
                    End If
                    ' Required fields are item code, name, barcode, unit name, a nonzero pieces
                    ' count and unit of measure; a barcode box coloured LightPink is treated as
                    ' not filled.
                    If ItemCodeTextBox.Text = "" Or ConvNameTxt.Text = "" Or ConvBarcode.Text = "" Or BoxTxt.Text = "" Or PcsTxt.Text = "" Or Val(PcsTxt.Text) = 0 Or UnitCombo.Text = "" Or CostTxt.Text = "" Or RetailTxt.Text = "" Or WholesaleTxt.Text = "" Or MRPTxt.Text = "" Or ConvBarcode.BackColor = Color.LightPink Then
                        MsgForm.MsgLabel.Text = "Please Fill Completely"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    Else
                        ' The insert uses MdiMainFrm's connection string, and the same connection
                        ' object is pointed at Form1's string below for the cost update, which is
                        ' only allowed while it is closed.
                        Dim conn As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                        Dim command As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", conn)


                        ' All values go in as VarChar, so prices and the pieces count are stored
                        ' as the text typed or derived in the boxes.
                        command.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTextBox.Text
                        command.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = BoxTxt.Text
                        command.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = PcsTxt.Text
                        command.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = UnitCombo.Text
                        command.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostTxt.Text
                        command.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailTxt.Text
                        command.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholesaleTxt.Text
                        command.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPTxt.Text
                        command.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = ConvBarcode.Text
                        command.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ConvNameTxt.Text

                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                        conn.Open()

                        Try
                        Dim i As Integer = command.ExecuteNonQuery
                        ' One affected row means the insert succeeded; any other count only shows
                        ' a message, and the cost update below still runs.
                        If i = 1 Then

                        Else
                            MsgForm.MsgLabel.Text = "Error"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If
                        conn.Close()


                        conn.ConnectionString = Form1.DTConText.Text
                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                        conn.Open()

                        command = conn.CreateCommand
                        command.CommandType = CommandType.Text
                        ' The item's cost rate becomes the per-piece cost from UnitCostTXT, e.g.
                        ' 10 when a 12-piece unit costs 120.
                        command.CommandText = "Update ItemHeadTbl SET ItemCostRate = @ItemCostRate where ItemCode = @ItemCode"
                        command.Parameters.AddWithValue("@ItemCostRate", UnitCostTXT.Text)
                        command.Parameters.AddWithValue("@ItemCode", ItemCodeTextBox.Text)
                        command.ExecuteNonQuery()
                        conn.Close()
                        Finally
                            ' The connection is disposed whether or not the insert or update
                            ' throws; any exception still leaves this method.
                            conn.Dispose()
                        End Try

                        ' When the list form is open it is reloaded so the new conversion shows at
                        ' once: items with unit "Unit Conversion", the conversions for the item
                        ' code in cell 1 of the grid's current row, and the search boxes set to
                        ' this item code.
                        If UnitConversionList.Visible = True Then
                            UnitConversionList.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            UnitConversionList.ItemHeadTblTableAdapter.FillByItemUnit(UnitConversionList.DordaFenDBDataSet.ItemHeadTbl, "Unit Conversion")
                            UnitConversionList.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            UnitConversionList.UnitConvertionHeadTableAdapter.FillByConvItemCode(UnitConversionList.DordaFenDBDataSet.UnitConvertionHead, UnitConversionList.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
                            UnitConversionList.ComboBox1.Text = "Item Code Search"
                            UnitConversionList.TextBox1.Text = ItemCodeTextBox.Text
                            Me.Close()
                        Else
                            Me.Close()
                        End If

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NewUnitConversion_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches RectangleShape2 over the whole form on each activation so it follows the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub SaveAndNewBtn_Click(sender As Object, e As EventArgs) Handles SaveAndNewBtn.Click
        ' Same checks, insert and cost update as SaveBtn_Click; only the last step differs,
        ' rebuilding the form for another entry instead of closing it.
        UnitCostTXT.Text = Val(CostTxt.Text) / (Val(PcsTxt.Text))

        Dim firstlett As String
        Dim endlet As String
        firstlett = Microsoft.VisualBasic.Strings.Left(BoxTxt.Text, 1)
        endlet = Microsoft.VisualBasic.Strings.Right(BoxTxt.Text, 1)

        If firstlett = " " Or endlet = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
        Else

            Dim ConvBarCheck As String
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @ConvBarcode"
            cmd2.Parameters.AddWithValue("@ConvBarcode", ConvBarcode.Text)
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader
            DR = cmd2.ExecuteReader

            If DR.Read Then
                ConvBarCheck = DR(0).ToString
            End If
            con2.Close()

            If ConvBarCheck IsNot Nothing Then
                MsgForm.MsgLabel.Text = "Barcode already exist in Unit Conversion"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                Dim ItemBarCheck As String
                con3.ConnectionString = Form1.DTConText.Text
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()

                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @ItemBarcode"
                cmd3.Parameters.AddWithValue("@ItemBarcode", ConvBarcode.Text)
                cmd3.ExecuteNonQuery()
                Dim DR2 As SqlDataReader
                DR2 = cmd3.ExecuteReader

                If DR2.Read Then
                    ItemBarCheck = DR2(0).ToString
                End If
                con3.Close()

                If ItemBarCheck IsNot Nothing Then
                    MsgForm.MsgLabel.Text = "Barcode already exist in Items"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    If CostTxt.Text = "" Then
                        CostTxt.Text = 0
                    End If
                    If RetailTxt.Text = "" Then
                        RetailTxt.Text = 0
                    End If
                    If WholesaleTxt.Text = "" Then
                        WholesaleTxt.Text = 0
                    End If
                    If MRPTxt.Text = "" Then
                        MRPTxt.Text = 0
                    End If
                    If ItemCodeTextBox.Text = "" Or ConvNameTxt.Text = "" Or ConvBarcode.Text = "" Or BoxTxt.Text = "" Or PcsTxt.Text = "" Or Val(PcsTxt.Text) = 0 Or UnitCombo.Text = "" Or CostTxt.Text = "" Or RetailTxt.Text = "" Or WholesaleTxt.Text = "" Or MRPTxt.Text = "" Or ConvBarcode.BackColor = Color.LightPink Then
                        MsgForm.MsgLabel.Text = "Please Fill Completely"
                        MsgForm.Show()
                        MsgForm.TopMost = True
                    Else
                        Dim conn As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
                        Dim command As New SqlCommand("insert into UnitConvertionHead
(ConvItemCode,
ConvMainUnit,
ConvtedUnit,
ConvUnitOfMessure,
ConvCostPrice,
ConvRetailPrice,
ConvWholesalePrice,
ConvMRP,
ConvBarcode,
ConvItemName)


values(


@CConvItemCode,
@CConvMainUnit,
@CConvtedUnit,
@CConvUnitOfMessure,
@CConvCostPrice,
@CConvRetailPrice,
@CConvWholesalePrice,
@CConvMRP,
@CConvBarcode,
@CConvItemName)", conn)


                        command.Parameters.Add("@CConvItemCode", SqlDbType.VarChar).Value = ItemCodeTextBox.Text
                        command.Parameters.Add("@CConvMainUnit", SqlDbType.VarChar).Value = BoxTxt.Text
                        command.Parameters.Add("@CConvtedUnit", SqlDbType.VarChar).Value = PcsTxt.Text
                        command.Parameters.Add("@CConvUnitOfMessure", SqlDbType.VarChar).Value = UnitCombo.Text
                        command.Parameters.Add("@CConvCostPrice", SqlDbType.VarChar).Value = CostTxt.Text
                        command.Parameters.Add("@CConvRetailPrice", SqlDbType.VarChar).Value = RetailTxt.Text
                        command.Parameters.Add("@CConvWholesalePrice", SqlDbType.VarChar).Value = WholesaleTxt.Text
                        command.Parameters.Add("@CConvMRP", SqlDbType.VarChar).Value = MRPTxt.Text
                        command.Parameters.Add("@CConvBarcode", SqlDbType.VarChar).Value = ConvBarcode.Text
                        command.Parameters.Add("@CConvItemName", SqlDbType.VarChar).Value = ConvNameTxt.Text

                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                        conn.Open()

                        Try
                        Dim i As Integer = command.ExecuteNonQuery
                        If i = 1 Then

                        Else
                            MsgForm.MsgLabel.Text = "Error"
                            MsgForm.Show()
                            MsgForm.TopMost = True
                        End If
                        conn.Close()


                        conn.ConnectionString = Form1.DTConText.Text
                        If conn.State = ConnectionState.Open Then
                            conn.Close()
                        End If
                        conn.Open()

                        command = conn.CreateCommand
                        command.CommandType = CommandType.Text
                        command.CommandText = "Update ItemHeadTbl SET ItemCostRate = @ItemCostRate where ItemCode = @ItemCode"
                        command.Parameters.AddWithValue("@ItemCostRate", UnitCostTXT.Text)
                        command.Parameters.AddWithValue("@ItemCode", ItemCodeTextBox.Text)
                        command.ExecuteNonQuery()
                        conn.Close()
                        Finally
                            conn.Dispose()
                        End Try

                        If UnitConversionList.Visible = True Then
                            UnitConversionList.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            UnitConversionList.ItemHeadTblTableAdapter.FillByItemUnit(UnitConversionList.DordaFenDBDataSet.ItemHeadTbl, "Unit Conversion")
                            UnitConversionList.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            UnitConversionList.UnitConvertionHeadTableAdapter.FillByConvItemCode(UnitConversionList.DordaFenDBDataSet.UnitConvertionHead, UnitConversionList.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
                            UnitConversionList.ComboBox1.Text = "Item Code Search"
                            UnitConversionList.TextBox1.Text = ItemCodeTextBox.Text

                            ' Rebuilds the form in place: old controls are removed and disposed,
                            ' the designer code creates fresh ones, Load refills the unit table,
                            ' and the rectangle is resized as Activated would do.
                            ClearAndDisposeControls()
                            Me.InitializeComponent()
                            ' The Load handler ignores its arguments, so passing e for the sender
                            ' has no effect.
                            Call NewUnitConversion_Load(e, e)
                            RectangleShape2.Width = Me.Width
                            RectangleShape2.Height = Me.Height
                            RectangleShape2.Left = 0
                            RectangleShape2.Top = 0
                        Else
                            ' Same rebuild as above when the list form is not open.
                            ClearAndDisposeControls()
                            Me.InitializeComponent()
                            Call NewUnitConversion_Load(e, e)
                            RectangleShape2.Width = Me.Width
                            RectangleShape2.Height = Me.Height
                            RectangleShape2.Left = 0
                            RectangleShape2.Top = 0
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub ClearAndDisposeControls()
        ' Controls are copied to an array before Clear so they can still be disposed after the
        ' collection is emptied; with no controls the bound -1 gives an empty array.
        Dim old(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(old, 0)
        Me.Controls.Clear()
        For Each c As Control In old
            c.Dispose()
        Next
    End Sub
    Private Sub CostTxt_TextChanged(sender As Object, e As EventArgs) Handles CostTxt.TextChanged
        ' Runs on every cost change, including one set by PcsTxt_TextChanged, so the per-piece
        ' cost always follows the latest cost and pieces count.
        UnitCostTXT.Text = Val(CostTxt.Text) / (Val(PcsTxt.Text))
    End Sub

    Private Sub PcsTxt_TextChanged(sender As Object, e As EventArgs) Handles PcsTxt.TextChanged
        ' Total cost is the precentcost value times the pieces count, e.g. 10 × 12 gives 120;
        ' setting CostTxt then fires CostTxt_TextChanged, which computes the per-piece cost of 10.
        CostTxt.Text = Val(precentcost.Text) * (Val(PcsTxt.Text))
    End Sub

    Private Sub RetailPer_TextChanged(sender As Object, e As EventArgs) Handles RetailPer.TextChanged
        Dim totattach As String
        ' With a zero cost the retail box is left as it is; with a zero percentage it is set to 0.
        If Not Val(CostTxt.Text) = 0 Then
            If Not Val(RetailPer.Text) = 0 Then
                ' Markup is cost × percent / 100, held as text and read back by Val, e.g. cost 120
                ' at 25 percent gives 30 and a retail price of 150.
                totattach = Val(CostTxt.Text) * Val(RetailPer.Text) / 100
                RetailTxt.Text = Val(CostTxt.Text) + Val(totattach)
            Else
                RetailTxt.Text = 0
            End If
        End If
    End Sub

    Private Sub WholeSalePer_TextChanged(sender As Object, e As EventArgs) Handles WholeSalePer.TextChanged
        Dim totattach As String

        ' Same rule as the retail markup: a zero cost leaves the wholesale price unchanged and a
        ' zero percentage sets it to 0.
        If Not Val(CostTxt.Text) = 0 Then
            If Not Val(WholeSalePer.Text) = 0 Then
                ' e.g. cost 120 at 10 percent gives a markup of 12 and a wholesale price of 132.
                totattach = Val(CostTxt.Text) * Val(WholeSalePer.Text) / 100
                WholesaleTxt.Text = Val(CostTxt.Text) + Val(totattach)
            Else
                WholesaleTxt.Text = 0
            End If
        End If
    End Sub

    Private Sub MRPPer_TextChanged(sender As Object, e As EventArgs) Handles MRPPer.TextChanged
        Dim totattach As String

        ' Same rule again for MRP: nothing changes when the cost is zero and a zero percentage
        ' gives 0.
        If Not Val(CostTxt.Text) = 0 Then
            If Not Val(MRPPer.Text) = 0 Then
                ' e.g. cost 120 at 50 percent gives a markup of 60 and an MRP of 180; the
                ' percentage is applied to the cost at the time the percentage changes, so later
                ' cost changes do not update it.
                totattach = Val(CostTxt.Text) * Val(MRPPer.Text) / 100
                MRPTxt.Text = Val(CostTxt.Text) + Val(totattach)
            Else
                MRPTxt.Text = 0
            End If
        End If
    End Sub
End Class
