' Lets the user drag this borderless item form by MoveLbl, and on load prepares it for entering a
' new item. Every adapter and direct query takes its connection string from Form1.DTConText, so
' that text must hold a valid connection before the form opens. Load fills the supplier, section,
' tax, rack, unit, category and serial tables, then sets default combo values. It reads the
' current user's "new" right for items and copies the rate percentages. UpdateAutoBarcode and
' UpdateItemCodeAuto write the next barcode and item-code numbers back to SerialsTBL.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Windows
Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Subtracting the grab offset keeps the cursor on the same spot of the form. For example,
        ' grabbing at screen X 500 with Left 450 gives mousex 50, and moving to 520 sets Left to
        ' 470.
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset is taken from screen coordinates, not e.X, so it matches Cursor.Position used
        ' while moving.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once dragging stops.
        Me.Refresh()
    End Sub

    Public Sub UpdateAutoBarcode()
        Using con As New SqlConnection(Form1.DTConText.Text)
            Using cmd As New SqlCommand
                Try
                    con.Open()
                    Dim BAutoBarcodeUpd As Integer
                    ' Val reads the leading number and gives 0 for non-numeric or empty text, so
                    ' "1005" stores 1006 and "" stores 1.
                    BAutoBarcodeUpd = Val(BarcodeStaringTextBox.Text) + 1
                    With cmd
                        .Connection = con
                        ' There is no WHERE clause, so every row of SerialsTBL gets the new value.
                        .CommandText = "UPDATE SerialsTBL SET BarcodeStaring = @BarcodeStaring"
                        .Parameters.AddWithValue("@BarcodeStaring", BAutoBarcodeUpd)
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    ' The error is only shown, so the caller carries on as if the update
                    ' succeeded.
                    MessageBox.Show(ex.Message)
                End Try
            End Using
        End Using
    End Sub


    Public Sub UpdateItemCodeAuto()
        Using con As New SqlConnection(Form1.DTConText.Text)
            Using cmd As New SqlCommand
                Try
                    con.Open()
                    Dim IItemCodeAutoUpd As Integer
                    ' Works like the barcode counter: "200" becomes 201, and non-numeric text
                    ' becomes 1.
                    IItemCodeAutoUpd = Val(ItemCodeStartingTextBox.Text) + 1
                    With cmd
                        .Connection = con
                        .CommandText = "UPDATE SerialsTBL SET ItemCodeStarting = @ItemCodeStarting"
                        .Parameters.AddWithValue("@ItemCodeStarting", IItemCodeAutoUpd)
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End Using
        End Using
    End Sub


    Private Sub NewItemFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledgers of type "Supplier" are loaded into LedgerHeadTbl.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Supplier")

        Me.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)

        Me.ItemHeadSettingsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadSettingsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadSettings)

        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)

        Me.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)

        Me.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)

        Me.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)

        Me.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

        Me.SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)

        ' Only the exact text "Enable" shows the refresh button; any other value, including empty,
        ' hides it.
        If BarcodeStatusTextBox.Text = "Enable" Then
            RefreshBarcode.Visible = True
        Else
            RefreshBarcode.Visible = False
        End If

        ItemModeCmb.Text = "GOODS"
        ExpiryCmb.Text = "Disabled"
        MinMaxStatusCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"

        ' With VAT the tax class must be picked from the list. With GST it can also be typed. Any
        ' other tax type leaves the style as the designer set it.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
            'Combo Style Dropdown List
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDownList
        End If

        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            'Combo Style Dropdown
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDown
        End If

        'Permission Check Starting
        con21.ConnectionString = Form1.DTConText.Text
        ' con21 is reused, so an already open connection is closed before Open, which would
        ' otherwise throw.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Items Or Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader
        ' Only the first matching row is read. If the user has no row, newpermission keeps
        ' whatever text it already had.
        If (dr21.Read) Then
            newpermission.Text = dr21(0).ToString
        End If
        con21.Close()
        'Permission Check Ending

        srpercentage.Text = Val(SalesRatePercentageTextBox.Text)
        ' Each percentage is normalised through Val, so blank or non-numeric values show as 0.
        wsrpercentage.Text = Val(WholeSaleRatePercentageTextBox.Text)
        mrppercentage.Text = Val(MRPRatePercentageTextBox.Text)
        minratepercentage.Text = Val(MINRatePercentageTextBox.Text)
        maxratepercentage.Text = Val(MAXRatePercentageTextBox.Text)
        ItemNameTxt.Focus()
        ' These click handlers are run directly, reusing the Load event's sender and arguments.
        OpenLastValue_Click(sender, e)
        DecimalPlaceBtn_Click(sender, e)
    End Sub

End Class
