' Lets the user pick a stock batch for the current line of MainTransaction2's transaction grid, in
' a borderless form that is dragged by MoveLbl. On load it fills the batch grid with BatchHead
' rows for the item code in ItemCodeLbl, shows or hides price columns depending on whether the
' line is a conversion line, and applies the company decimal format. It then recomputes each
' batch's stock as SUM(MQtyIN) minus SUM(MQtyOUT) for the branch, stock location, item and batch,
' and sorts batches by that stock, highest first. OK copies the chosen batch's code and prices
' into the transaction row, while LinkLabel3 instead prefills and opens NewBatch. Every path reads
' the default instances Form1, MdiMainFrm and MainTransaction2, and relies on MainTransaction2's
' grid having a current row.
Imports System.Data.SqlClient
Public Class BatchSelectionFrm
    ''' <summary>
    ''' Shared by every pass of RefreshStock's loop; the connection string is set again and the
    ''' connection closed before each Open.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

#Region "Moving Form"
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, captured on
    ''' MouseDown so the form keeps that offset while dragged instead of jumping to the cursor.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: form Left 100 and cursor X 130 at MouseDown give mousex 30, so moving the
            ' cursor to X 250 puts Left at 220.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True 'Sets drag to true
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
#End Region

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub BatchHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchHeadBindingNavigatorSaveItem.Click
        ' Validate commits the pending cell edit and EndEdit pushes binding-source edits into the
        ' dataset, so UpdateAll writes them to the database.
        Me.Validate()
        Me.BatchHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BatchSelectionFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Uses the same connection text from Form1 that RefreshStock uses, so the batch list and
        ' the stock totals come from one database.
        Me.BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, ItemCodeLbl.Text)


        ' Cell 59 flags a conversion line. Such lines hide price columns 11 to 13 and filter the
        ' unit conversions by the line's barcode in cell 18. The quantity copied into convqtybatch
        ' is later multiplied by the batch cost in OKBtn_Click.
        If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
            BatchHeadDataGridView.Columns(11).Visible = False
            BatchHeadDataGridView.Columns(12).Visible = False
            BatchHeadDataGridView.Columns(13).Visible = False

            MainTransaction2.UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" & MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value & "'"
            MainTransaction2.convqtybatch.Text = Val(MainTransaction2.ConvtedUnitTextBox.Text)

        Else
            BatchHeadDataGridView.Columns(11).Visible = True
            BatchHeadDataGridView.Columns(12).Visible = True
            BatchHeadDataGridView.Columns(13).Visible = True
        End If
        ' The company decimal format from MdiMainFrm applies to cost column 10 and price columns
        ' 11 to 13.
        Dim comdeciumformatstr As String
        comdeciumformatstr = MdiMainFrm.ComDesimalPlsTextBox.Text
        BatchHeadDataGridView.Columns(10).DefaultCellStyle.Format = comdeciumformatstr
        BatchHeadDataGridView.Columns(11).DefaultCellStyle.Format = comdeciumformatstr
        BatchHeadDataGridView.Columns(12).DefaultCellStyle.Format = comdeciumformatstr
        BatchHeadDataGridView.Columns(13).DefaultCellStyle.Format = comdeciumformatstr
        ' Parsed as (RowCount = "0") = False, so stock is refreshed only when at least one batch
        ' was loaded.
        If BatchHeadDataGridView.RowCount = "0" = False Then
            RefreshStock_Click(sender, e)
        End If
    End Sub

    Private Sub FillByBatchItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBatchItemCodeToolStripButton.Click
        Try
            Me.BatchHeadTableAdapter.FillByBatchItemCode(Me.DordaFenDBDataSet.BatchHead, Me.BatchItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub RefreshStock_Click(sender As Object, e As EventArgs) Handles RefreshStock.Click
        Me.Cursor = Cursors.WaitCursor



        Dim r As Integer = 0

        For r = 0 To BatchHeadDataGridView.RowCount - 1
            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            ' Open on an already open connection would throw, so it is closed first.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            ' A fresh command each time keeps the previous query's parameters from being added
            ' again under the same names.
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' Column 4 supplies the item code and column 1 the batch code. Branch and stock
            ' location come from the main forms, so totals follow the location selected on the
            ' transaction.
            cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode and MStkLocation = @MStkLocation and MBatchCode = @MBatchCode"
            cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(BatchHeadDataGridView.Rows(r).Cells(4).Value))
            cmd.Parameters.AddWithValue("@MStkLocation", MainTransaction2.StkLocCombo.Text)
            cmd.Parameters.AddWithValue("@MBatchCode", Convert.ToString(BatchHeadDataGridView.Rows(r).Cells(1).Value))
            cmd.ExecuteNonQuery()

            Dim totrec1 As String
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read() Then
                ' SUM over no matching rows returns NULL, which turns into an empty string here.
                ' Val later reads that as 0, so a batch with no movements shows stock 0.
                totrec1 = dr(0).ToString
            End If
            con.Close()


            con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MBranch = @MBranch and MItemCode = @MItemCode and MStkLocation = @MStkLocation and MBatchCode = @MBatchCode"
            cmd.Parameters.AddWithValue("@MBranch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.AddWithValue("@MItemCode", Convert.ToString(BatchHeadDataGridView.Rows(r).Cells(4).Value))
            cmd.Parameters.AddWithValue("@MStkLocation", MainTransaction2.StkLocCombo.Text)
            cmd.Parameters.AddWithValue("@MBatchCode", Convert.ToString(BatchHeadDataGridView.Rows(r).Cells(1).Value))
            cmd.ExecuteNonQuery()

            Dim totrec2 As String
            Dim dr2 As SqlDataReader = cmd.ExecuteReader
            If dr2.Read() Then
                totrec2 = dr2(0).ToString
            End If
            con.Close()

            Dim result As String


            ' Example: 50 received and 12.5 issued give 37.5, which is written into stock column
            ' 8.
            result = Val(totrec1) - Val(totrec2)

            BatchHeadDataGridView.Rows(r).Cells(8).Value = Val(result)

        Next
        ' Sorting comes only after the loop, because sorting while it runs would reorder the rows
        ' that r indexes.
        BatchHeadDataGridView.Sort(BatchHeadDataGridView.Columns(8), System.ComponentModel.ListSortDirection.Descending)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click
        ' Copies batch column 1 to cell 24, 2 to 25, 6 to 63, 14 to both 123 and 125, and 15 to
        ' 127. The cost and price cells are set only when batch-wise costing is "Enabled".
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = BatchHeadDataGridView.CurrentRow.Cells(1).Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = BatchHeadDataGridView.CurrentRow.Cells(2).Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = BatchHeadDataGridView.CurrentRow.Cells(6).Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = BatchHeadDataGridView.CurrentRow.Cells(14).Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = BatchHeadDataGridView.CurrentRow.Cells(14).Value
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = BatchHeadDataGridView.CurrentRow.Cells(15).Value
        If MdiMainFrm.ComBatchWiseCostingTextBox.Text = "Enabled" Then
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value <> "Conversion Enabled" Then
                ' The rate in cell 31 follows the price list: Cost uses column 10, Retail 11,
                ' WholeSale 12, Maximum Retail 13, and PriceList01 to 05 set 0. Any other price
                ' list leaves cell 31 as it was.
                If MainTransaction2.PricelistCombo.Text = "Cost Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = BatchHeadDataGridView.CurrentRow.Cells(10).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = BatchHeadDataGridView.CurrentRow.Cells(11).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "WholeSale Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = BatchHeadDataGridView.CurrentRow.Cells(12).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "Maximum Retail Price" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = BatchHeadDataGridView.CurrentRow.Cells(13).Value
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList01" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList02" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList03" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList04" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                End If
                If MainTransaction2.PricelistCombo.Text = "PriceList05" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
                End If
            End If

            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                ' Example: convqtybatch 12 and batch cost 2.50 put 30 into cost cell 50.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = Val(MainTransaction2.convqtybatch.Text) * Val(BatchHeadDataGridView.CurrentRow.Cells(10).Value)
            Else
                Dim landingCost As Object = BatchHeadDataGridView.CurrentRow.Cells(14).Value
                ' The landing cost in column 14 becomes the cost unless it is Nothing, DBNull,
                ' blank or zero, in which case column 10 is used. OrElse short-circuits, so
                ' Convert.ToDecimal runs only when a value is present.
                If Not (Not landingCost Is Nothing AndAlso Not IsDBNull(landingCost) AndAlso Not landingCost.ToString.Trim = "") OrElse Convert.ToDecimal(landingCost) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = BatchHeadDataGridView.CurrentRow.Cells(10).Value
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = BatchHeadDataGridView.CurrentRow.Cells(14).Value
                End If


                ' Retail, wholesale and MRP reach cells 51 to 53 only on non-conversion lines,
                ' matching the columns hidden for conversion lines on load.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = BatchHeadDataGridView.CurrentRow.Cells(11).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = BatchHeadDataGridView.CurrentRow.Cells(12).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = BatchHeadDataGridView.CurrentRow.Cells(13).Value
            End If




        End If

        MainTransaction2.TransactionsTBLDataGridView.Focus()
        ' Focus lands on rate cell 31, and the enabled CalculateValTimer lets MainTransaction2
        ' recompute the line after this form closes.
        MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
        MainTransaction2.CalculateValTimer.Enabled = True
        Me.Close()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Prefills NewBatch from the current transaction row: name from 15, code from 17, other
        ' language from 16, barcode from 18, prices from 50 to 53 and section from 102. It then
        ' closes this form and shows NewBatch topmost.
        NewBatch.itemnaetxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
        NewBatch.itemcodetxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
        NewBatch.otherlanguagetxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value
        NewBatch.barcodetxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
        NewBatch.BatchCost.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value
        NewBatch.BatchRetail.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value
        NewBatch.BatchWholesale.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value
        NewBatch.BatchMRP.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value
        NewBatch.SectionTxt.Text = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value
        Me.Close()
        NewBatch.TopMost = True
        NewBatch.Show()

    End Sub

    Private Sub BatchSelectionFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches RectangleShape2 over the whole form each time the form is activated, so it
        ' tracks the current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
End Class
