Imports System.Data.SqlClient
Public Class StockValueFrm
    ''' <summary>
    ''' Shared connection for the whole form. Load sets its connection string and opens it, and
    ''' every summary query in Button31_Click closes and reopens it before it runs.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Set to True from MouseDown until MouseUp on Panel2. MouseMove repositions the form only
    ''' while this flag is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, in screen
    ''' pixels, captured when the drag starts.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        ' Subtracting the stored offset keeps the grabbed point under the cursor. For example,
        ' with Left at 100 and the press at screen X 130, mousex is 30, so when the cursor reaches
        ' X 200, Left becomes 170.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Both values are screen coordinates, so the offset does not depend on where Panel2 sits
        ' inside the form.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        ' Clearing the flag makes later MouseMove events leave the form where it was dropped, and
        ' Refresh repaints it at its final place.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub StockValueFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is read from a text box on the Form1 default instance. With
        ' Persist Security Info=True, any password in it stays readable through ConnectionString
        ' after the connection opens.
        con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' SqlConnection.Open throws if the connection is already open, so it is closed first.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        ' Fills every total once at load, using whatever range the two date pickers start with, so
        ' the user sees figures before pressing the refresh button.
        Button31_Click(sender, e)

    End Sub

    Private Sub StockValueFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape over the whole client area from its top-left corner. This is redone
        ' on each activation so it follows the form's size at that moment.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Me.Close()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' MdiParent is set before Show so the report opens as a child window inside the main MDI
        ' form.
        StockRptFrm.MdiParent = MdiMainFrm
        StockRptFrm.Show()
    End Sub

    ''' <summary>
    ''' Each of the twelve handlers from here down to Button26_Click opens the same details form
    ''' inside the main MDI window. Each one passes a voucher type in TextBox1, a heading built from
    ''' the caption of the matching summary button, and this form's date range. The values are
    ''' assigned after Show, and WinForms runs a form's Load during its first Show, so the details
    ''' form's Load sees the values from before this click.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Purchase pairs with Button4's caption, just as each handler below pairs its type with
        ' one summary button.
        StockValueDetailsFrm.TextBox1.Text = "Purchase"
        StockValueDetailsFrm.TittleHead.Text = Button4.Text + " Details"
        ' Copying both pickers makes the details cover the same period the summary totals were
        ' calculated for.
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Sales Return takes its heading from Button3.
        StockValueDetailsFrm.TextBox1.Text = "Sales Return"
        StockValueDetailsFrm.TittleHead.Text = Button3.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Opening Stock takes its heading from Button5.
        StockValueDetailsFrm.TextBox1.Text = "Opening Stock"
        StockValueDetailsFrm.TittleHead.Text = Button5.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Adjustments in take their heading from Button6.
        StockValueDetailsFrm.TextBox1.Text = "Stock Adjustment IN"
        StockValueDetailsFrm.TittleHead.Text = Button6.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Receipt Note takes its heading from Button8.
        StockValueDetailsFrm.TextBox1.Text = "Receipt Note"
        StockValueDetailsFrm.TittleHead.Text = Button8.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' "Stock Transfer IN" is only the label handed to the details form. The summary query for
        ' this direction matches the voucher type 'Stock Transfer' and works out direction from
        ' the branch columns.
        StockValueDetailsFrm.TextBox1.Text = "Stock Transfer IN"
        StockValueDetailsFrm.TittleHead.Text = Button7.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Sales takes its heading from Button2.
        StockValueDetailsFrm.TextBox1.Text = "Sales"
        StockValueDetailsFrm.TittleHead.Text = Button2.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Purchase Return takes its heading from Button9.
        StockValueDetailsFrm.TextBox1.Text = "Purchase Return"
        StockValueDetailsFrm.TittleHead.Text = Button9.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Adjustments out take their heading from Button10.
        StockValueDetailsFrm.TextBox1.Text = "Stock Adjustment OUT"
        StockValueDetailsFrm.TittleHead.Text = Button10.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Job Card takes its heading from Button11.
        StockValueDetailsFrm.TextBox1.Text = "Job Card"
        StockValueDetailsFrm.TittleHead.Text = Button11.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Delivery Note takes its heading from Button12.
        StockValueDetailsFrm.TextBox1.Text = "Delivery Note"
        StockValueDetailsFrm.TittleHead.Text = Button12.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        StockValueDetailsFrm.MdiParent = MdiMainFrm
        StockValueDetailsFrm.Show()
        ' Like the IN label above, "Stock Transfer OUT" is not a voucher type matched by the
        ' summary queries, which use 'Stock Transfer' plus the branch columns.
        StockValueDetailsFrm.TextBox1.Text = "Stock Transfer OUT"
        StockValueDetailsFrm.TittleHead.Text = Button13.Text + " Details"
        StockValueDetailsFrm.DateTimePicker1.Value = DateTimePicker1.Value
        StockValueDetailsFrm.DateTimePicker2.Value = DateTimePicker2.Value
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' Recalculates twelve sums of MTotalCost from TransactionsTBL for the current branch and
        ' the picker range, and writes each into its own text box. Every block repeats the same
        ' order: reset the connection, create a new command, bind @Branch, read the first column
        ' of the first row, close, then show the value.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        ' A fresh command is needed here because the previous block's command already holds an
        ' @Branch parameter.
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Dates are written as yyyyMMdd with the invariant culture, so the literal has the same
        ' digits whatever the user's regional settings, and any time of day on the pickers is
        ' dropped. Sales, Receipt Note, Job Card and Delivery Note count only rows whose
        ' MProcessStatus is 'Non Imported'. The other voucher types have no status filter.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        ' All twelve queries take the branch from the label on the main window's default instance,
        ' so changing that label changes which branch is summed.
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr As SqlDataReader = cmd.ExecuteReader
        Dim vtyp As String
        ' SUM over no matching rows still returns one row holding NULL. Convert.ToString turns
        ' DBNull into an empty string, and vtyp stays Nothing only if no row is read at all.
        If dr.Read Then
            vtyp = Convert.ToString(dr.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        ' Val returns 0 for an empty string or Nothing, so a voucher type with no rows shows 0.
        ' The invariant ToString writes '.' as the decimal separator, which Val needs when the
        ' totals re-read this box: 1234.5 shows as "1234.5", while a comma form would make Val
        ' stop at the comma and return 1234.
        SalesAmtTxt.Text = Val(vtyp).ToString(Globalization.CultureInfo.InvariantCulture)
        'sales return amount
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Sales Return has no status filter and later counts toward stock in.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr1 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp1 As String
        If dr1.Read Then
            vtyp1 = Convert.ToString(dr1.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        SalesRtnTxt.Text = Val(vtyp1).ToString(Globalization.CultureInfo.InvariantCulture)

        '-------------------purchases-------------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Purchases go into PurchaseTot, the first term of the stock-in total.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr2 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp2 As String
        If dr2.Read Then
            vtyp2 = Convert.ToString(dr2.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        PurchaseTot.Text = Val(vtyp2).ToString(Globalization.CultureInfo.InvariantCulture)

        '-------------------OpeningStock-------------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Opening Stock is summed only within the picker range, like every other voucher type, so
        ' opening entries dated outside the range are left out.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr3 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp3 As String
        If dr3.Read Then
            vtyp3 = Convert.ToString(dr3.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        OpeningStkTxt.Text = Val(vtyp3).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Stok In--------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Adjustments in count toward stock in.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr4 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp4 As String
        If dr4.Read Then
            vtyp4 = Convert.ToString(dr4.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        StockInTxt.Text = Val(vtyp4).ToString(Globalization.CultureInfo.InvariantCulture)

        '-------------------purchases Return-------------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Purchase returns count toward stock out.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr5 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp5 As String
        If dr5.Read Then
            vtyp5 = Convert.ToString(dr5.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        PurchasertnTxt.Text = Val(vtyp5).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Stok Out--------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Adjustments out count toward stock out.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr6 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp6 As String
        If dr6.Read Then
            vtyp6 = Convert.ToString(dr6.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        StockOutTxt.Text = Val(vtyp6).ToString(Globalization.CultureInfo.InvariantCulture)
        '---------------receipt notes---------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Receipt notes share the 'Non Imported' status filter with sales and count toward stock
        ' in.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr7 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp7 As String
        If dr7.Read Then
            vtyp7 = Convert.ToString(dr7.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        ReceiptNotes.Text = Val(vtyp7).ToString(Globalization.CultureInfo.InvariantCulture)
        '---------------JobCard---------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Job cards count toward stock out and use the same status filter.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr8 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp8 As String
        If dr8.Read Then
            vtyp8 = Convert.ToString(dr8.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        JobCardsTxt.Text = Val(vtyp8).ToString(Globalization.CultureInfo.InvariantCulture)
        '---------------Delivery Note---------
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Delivery notes count toward stock out and use the same status filter.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr9 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp9 As String
        If dr9.Read Then
            vtyp9 = Convert.ToString(dr9.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        DeliveryNoteTxt.Text = Val(vtyp9).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Stok transfer In--------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Incoming transfers are rows whose destination is this branch and whose source is another
        ' branch. A transfer from branch A to branch B counts as in for B and, in the next query,
        ' as out for A. A row whose source and destination are both this branch falls into neither
        ' sum.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr10 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp10 As String
        If dr10.Read Then
            vtyp10 = Convert.ToString(dr10.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        StockTransferInTxt.Text = Val(vtyp10).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Stok transfer Out--------------

        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' This mirrors the query above, with the source as this branch and the destination
        ' elsewhere.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" & DateTimePicker1.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' And '" & DateTimePicker2.Value.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        Dim dr11 As SqlDataReader = cmd.ExecuteReader
        Dim vtyp11 As String
        If dr11.Read Then
            vtyp11 = Convert.ToString(dr11.Item(0), Globalization.CultureInfo.InvariantCulture)
        End If
        con.Close()
        ' This is the last queried box. The totals that follow read all twelve boxes back with
        ' Val. Stock in adds purchase, sales return, opening stock, adjustment in, receipt notes
        ' and transfer in. Stock out adds sales, purchase return, adjustment out, job cards,
        ' delivery notes and transfer out. The net value is in minus out: for example, in of 1500
        ' and out of 400 gives 1100, and out greater than in gives a negative figure.
        StoTranOutTxt.Text = Val(vtyp11).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Total Stock IN--------------------
        TotStkinVal.Text = (Val(PurchaseTot.Text) + Val(SalesRtnTxt.Text) + Val(OpeningStkTxt.Text) + Val(StockInTxt.Text) + Val(ReceiptNotes.Text) + Val(StockTransferInTxt.Text)).ToString(Globalization.CultureInfo.InvariantCulture)

        '------------Total Stock Out--------------------
        TotStockoutVal.Text = (Val(SalesAmtTxt.Text) + Val(PurchasertnTxt.Text) + Val(StockOutTxt.Text) + Val(JobCardsTxt.Text) + Val(DeliveryNoteTxt.Text) + Val(StoTranOutTxt.Text)).ToString(Globalization.CultureInfo.InvariantCulture)

        'STOCK VALUE TOTAL
        StkValTot.Text = (Val(TotStkinVal.Text) - Val(TotStockoutVal.Text)).ToString(Globalization.CultureInfo.InvariantCulture)
    End Sub


End Class
