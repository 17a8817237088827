' Lets the user move the form by dragging the MoveLbl label, and on load prepares the form for a
' new item. The three mouse handlers share the drag flag and the mousex/mousey offset: MouseDown
' sets them, MouseMove applies them while drag is set, and MouseUp clears the flag. Load points
' every table adapter at the connection string in Form1.DTConText, fills the dataset, sets default
' combo values from MdiMainFrm's labels, reads the user's new-item permission, copies the rate
' percentages and then runs two click handlers.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Imports System.Resources
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports System.Math


Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Screen coordinates are used rather than e.Location, which is relative to the label and
        ' would shift as the form moves. For example, with an offset of (50,20), a cursor at
        ' (600,350) puts the form's corner at (550,330).
        Dim screen As System.Drawing.Point = System.Windows.Forms.Cursor.Position
        If drag = True Then
            Me.Top = screen.Y - mousey
            Me.Left = screen.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        Dim screen As System.Drawing.Point = System.Windows.Forms.Cursor.Position
        drag = True
        ' The offset is the cursor's distance from the form's top-left corner. With the cursor at
        ' (500,300) and the form at (450,280), the offset is (50,20).
        mousex = screen.X - Me.Left
        mousey = screen.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub NewItemFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so the data comes from the
        ' database named in Form1.DTConText rather than the designer's connection.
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

        ' The text must be exactly "Enable" for the button to show. Any other value hides it.
        If BarcodeStatusTextBox.Text = "Enable" Then
            RefreshBarcode.Visible = True
        Else
            RefreshBarcode.Visible = False
        End If


        ' The "Restaurant POS" interface defaults new items to SERVICES. Every other interface
        ' defaults them to GOODS.
        If MdiMainFrm.Uinterface.Text = "Restaurant POS" Then
            ItemModeCmb.Text = "SERVICES"

        Else
            ItemModeCmb.Text = "GOODS"

        End If

        ExpiryCmb.Text = "Disabled"
        MinMaxStatusCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"


        ' VAT limits the tax class to list entries, and GST allows free typing. Any other tax type
        ' keeps the designer's style.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDownList
        End If

        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.DropDownStyle = ComboBoxStyle.DropDown
        End If

        '''''''''''''''new permission'''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        ' A connection left open is closed first, because SqlConnection.Open throws if the
        ' connection is already open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Only the user name is passed as a parameter. The voucher name is a fixed literal.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Items Or Products" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oReader21 As SqlDataReader = cmd21.ExecuteReader()
        ' If the user has no permission row, newpermission keeps whatever text it already had.
        If oReader21.Read = True Then

            newpermission.Text = oReader21.Item(0).ToString

        End If

        con21.Close()

        ' Val reads only the leading number, so "12.5%" gives 12.5, and empty or non-numeric text
        ' gives 0.
        srpercentage.Text = Val(SalesRatePercentageTextBox.Text)
        wsrpercentage.Text = Val(WholeSaleRatePercentageTextBox.Text)
        mrppercentage.Text = Val(MRPRatePercentageTextBox.Text)
        minratepercentage.Text = Val(MINRatePercentageTextBox.Text)
        maxratepercentage.Text = Val(MAXRatePercentageTextBox.Text)

        ItemNameTxt.Focus()
        ' The handlers are called directly with the Load arguments, after every table has been
        ' filled.
        Call OpenLastValue_Click(sender, e)
        Call DecimalPlaceBtn_Click(sender, e)


    End Sub

End Class
End Namespace
