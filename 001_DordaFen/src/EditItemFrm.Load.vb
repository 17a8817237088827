' When the item form loads, this handler points each table adapter at the connection string held
' in Form1.DTConText and fills the lookup tables of the shared dataset. It then sets default combo
' values and reads the current user's rows from UsrPrmiss, one query per voucher name, keyed by
' the user name in MdiMainFrm.UserLBL. The Edit permission is stored in newpermission and the
' cost-price view permission in ShowCostTxt, where other code can read them. A view permission of
' "Block" hides the matching price box, and for sale, wholesale and MRP prices also its percentage
' box.
Imports System.Data.SqlClient
Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub NewItemFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter has its own connection, so its connection string is set just before its
        ' Fill.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger heads whose type is "Supplier" are loaded, so the supplier list holds
        ' suppliers alone.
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
        ' Fixed starting values for mode, expiry and min/max status, applied after the lookup
        ' tables are filled.
        ItemModeCmb.Text = "GOODS"
        ExpiryCmb.Text = "Disabled"
        MinMaxStatusCmb.Text = "Disabled"
        ' Under VAT the tax class must come from the list; under GST it can also be typed. Any
        ' other label text leaves the style as designed.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDownList
        End If
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDown
        End If
        ' The connection is closed first if still open, so Open does not fail on an already open
        ' connection.
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The user name goes in as a parameter while the voucher name is fixed text; only the
        ' first matching row is read.
        cmd21.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Items Or Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()
        If dr21.Read() Then
            ' If no row matches, newpermission keeps whatever text it had before.
            newpermission.Text = dr21.Item(0).ToString
        End If
        con21.Close()

        con23.ConnectionString = Form1.DTConText.Text
        If (con23.State = ConnectionState.Open) Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim dr23 As SqlDataReader = cmd23.ExecuteReader()
        If dr23.Read() Then
            ShowCostTxt.Text = dr23.Item(0).ToString
        End If
        con23.Close()

        ' Val takes the leading number of the text, so "12.5%" gives 12.5, and "" or "abc" gives
        ' 0.
        srpercentage.Text = Val(SalesRatePercentageTextBox.Text)
        wsrpercentage.Text = Val(WholeSaleRatePercentageTextBox.Text)
        mrppercentage.Text = Val(MRPRatePercentageTextBox.Text)
        minratepercentage.Text = Val(MINRatePercentageTextBox.Text)
        maxratepercentage.Text = Val(MAXRatePercentageTextBox.Text)

        ' permissview stays Nothing when no row matches; Nothing compared with "Block" is False,
        ' so the box stays visible.
        Dim permissview As String
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr1 As SqlDataReader = cmd21.ExecuteReader()
        If dr1.Read() Then
            permissview = dr1.Item(0).ToString
        End If
        con21.Close()
        ' Only the exact text "Block" hides the box; any other stored value leaves it shown. The
        ' cost box has no percentage box to hide.
        If permissview = "Block" Then
            CostRateTxt.Visible = False
        End If

        Dim permissview2 As String
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        ' CreateCommand returns a new command with an empty parameter list, so @PerUserName from
        ' the earlier query is not added twice.
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Retail Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr2 As SqlDataReader = cmd21.ExecuteReader()
        If dr2.Read() Then
            permissview2 = dr2.Item(0).ToString
        End If
        con21.Close()
        ' Retail price and its percentage are hidden together, so neither value can be seen.
        If permissview2 = "Block" Then
            SalesRateTxt.Visible = False
            srpercentage.Visible = False
        End If

        Dim permissview3 As String
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Wholesale Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr3 As SqlDataReader = cmd21.ExecuteReader()
        If dr3.Read() Then
            permissview3 = dr3.Item(0).ToString
        End If
        con21.Close()
        ' Wholesale price and its percentage are hidden as a pair.
        If permissview3 = "Block" Then
            WholeSaleRateTxt.Visible = False
            wsrpercentage.Visible = False
        End If

        Dim permissview4 As String
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show MRP'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr4 As SqlDataReader = cmd21.ExecuteReader()
        If dr4.Read() Then
            permissview4 = dr4.Item(0).ToString
        End If
        con21.Close()
        ' MRP and its percentage are hidden as a pair.
        If permissview4 = "Block" Then
            MRPTxt.Visible = False
            mrppercentage.Visible = False
        End If
        ' Focus is set last, after all loading, so the user starts typing in the item name.
        ItemNameTxt.Focus()
    End Sub

End Class
