' Lets the form be dragged by a label and prepares it for entering a new item when it loads. The
' three mouse handlers share drag, mousex and mousey: MouseDown records the cursor's offset from
' the form's corner, MouseMove keeps that offset while drag is set, and MouseUp ends dragging. On
' load, each table adapter and con21 is pointed at the connection string held in Form1's text box,
' and the lookup tables are filled. It then sets default choices, reads the current user's
' permission and finally runs two other click handlers.
Imports System.Data.SqlClient
Imports IDAutomation.VB.NET.LinearBarCode
Imports System.Drawing.Printing

Partial Public Class NewProperty
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' The form's corner follows the cursor minus the stored offset. For example, a press
            ' at cursor (500,300) with the form at (400,250) stores offsets 100 and 50, so moving
            ' to (520,310) puts the form at (420,260).
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        Else
            Exit Sub
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset is stored so the form does not jump its corner to the cursor when dragging
        ' starts.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub NewItemFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, or the adapter queries with its designed
        ' default connection.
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

        ItemModeCmb.Text = "GOODS"
        ExpiryCmb.Text = "Disabled"
        MinMaxStatusCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"

        ' VAT limits tax classes to the list, GST allows typed ones, and any other tax type leaves
        ' the style as designed.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDownList
        End If
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDown
        End If
        con21.ConnectionString = Form1.DTConText.Text

        ' Open on an already open connection throws, so a connection left open earlier is closed
        ' first.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Items Or Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim drpay As SqlDataReader
        drpay = cmd21.ExecuteReader
        ' With no matching permission row, newpermission keeps whatever text it had.
        If drpay.Read Then
            newpermission.Text = drpay(0).ToString
        End If
        con21.Close()

        ' Val returns 0 for text not starting with a number, e.g. "abc" gives 0 and "12.5%" gives
        ' 12.5.
        wsrpercentage.Text = Val(WholeSaleRatePercentageTextBox.Text)
        mrppercentage.Text = Val(MRPRatePercentageTextBox.Text)

        minratepercentage.Text = Val(MINRatePercentageTextBox.Text)
        maxratepercentage.Text = Val(MAXRatePercentageTextBox.Text)

        payschemecombo.Text = "Monthly"

        ItemNameTxt.Focus()

        ' These run after the defaults above, reusing the load's sender and arguments, so anything
        ' they set takes effect over those defaults.
        OpenLastValue_Click(sender, e)
        DecimalPlaceBtn_Click(sender, e)

    End Sub

End Class
