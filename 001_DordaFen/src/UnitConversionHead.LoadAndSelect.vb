' Loads unit-conversion data into this form, lets the user drag the window by a label, and reads
' the logged-in user's view, new, edit and delete permissions for the "Unit Conversion" voucher
' into four text boxes. On load, all three table adapters and all four connections take their
' connection string from Form1.DTConText. The adapters fill a shared typed dataset, and
' binding-source filters then narrow what it shows. The drag handlers share the drag, mousex and
' mousey fields, so MouseDown must set the offsets before MouseMove uses them.
Imports System.Data.SqlClient

Partial Public Class UnitConversionHead
    Inherits System.Windows.Forms.Form

#Region "Move Form"
    ''' <summary>
    ''' While drag is set, the form's top-left is placed at the cursor minus the offset captured on
    ''' MouseDown, so the grabbed point stays under the pointer. Example: a cursor at (500,300) with
    ''' offsets (40,10) puts the form at Left 460, Top 290.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner, which MouseMove then keeps
    ''' constant.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        ' Ends dragging, and Refresh redraws the form at its final place.
        drag = False
        Refresh()
    End Sub
#End Region

    Private Sub UnitConvertionHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UnitConvertionHeadBindingNavigatorSaveItem.Click

    End Sub

    Private Sub UnitConversionHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form1.DTConText must already hold a valid connection string when this form loads, or the
        ' fills below fail.
        UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Fills the three dataset tables that the item, unit and conversion binding sources read.
        Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)

        ItemSearchModeComboBox.Text = "Item Name Search"


        ' If either filter step raises an error, for example when the item grid has no current
        ' row, execution jumps to L0 and the permission reads still run.
        On Error GoTo L0
        ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'"
        ' Shows only conversion rows whose ConvItemCode equals the first cell of the item grid's
        ' current row.
        UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & ItemHeadTblDataGridView.CurrentRow.Cells(0).Value & "'"
L0:
        ' Each of the four permission reads below follows the same steps: reset and open its own
        ' connection, then select one column from UsrPrmiss for the user named in
        ' MdiMainFrm.UserLBL. If a row matches, the first row's value is copied into a text box;
        ' if none matches, that box keeps its previous text.
        con20.ConnectionString = Form1.DTConText.Text
        ' Closing first lets Open succeed when the connection was left open.
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Unit Conversion" & "'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim rdr20 As SqlDataReader = cmd20.ExecuteReader()
        If rdr20.Read() Then
            perviewtxt.Text = rdr20(0).ToString
        End If
        con20.Close()

        ' Reads the PNew permission into pernewtxt.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Unit Conversion" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr21 As SqlDataReader = cmd21.ExecuteReader()
        If rdr21.Read() Then
            pernewtxt.Text = rdr21(0).ToString
        End If
        con21.Close()


        ' Reads the PEdit permission into peredittxt.
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Unit Conversion" & "'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim rdr22 As SqlDataReader = cmd22.ExecuteReader()
        If rdr22.Read() Then
            peredittxt.Text = rdr22(0).ToString
        End If
        con22.Close()

        ' Reads the PDelete permission into perdeltxt.
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Unit Conversion" & "'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim rdr23 As SqlDataReader = cmd23.ExecuteReader()
        If rdr23.Read() Then
            perdeltxt.Text = rdr23(0).ToString
        End If
        con23.Close()
    End Sub

    Private Sub ItemSelectBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ItemCodeCmb_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' Returns to the first tab.
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub UnitConversionHead_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' On every activation the rectangle shape is stretched from the form's origin to its full
        ' size, so it follows any resize.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub


    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
End Class
