' Handles the events of a borderless form that loads stock items from an Excel sheet into a grid.
' On load it writes dd/MM/yyyy as the current user's short date format in the registry. It then
' points every table adapter at the connection string held in Form1's text box, fills the lookup
' tables, and reads the current user's view permission for this screen. The browse button reads
' Sheet1 of the chosen workbook into DataGridView1. The drag, mousex and mousey fields are shared
' by the three MoveLbl handlers, so MouseDown has to set them before MouseMove can move the form.
Imports System
Imports System.Data  ''IMPORTANT
Imports System.Data.SqlClient ''IMPORTANT
Imports System.Data.OleDb ''IMPORTANT
Imports System.Configuration ''IMPORTANT
Imports Microsoft.Win32

Partial Public Class ExcelImportFrm
    Inherits System.Windows.Forms.Form

    '==================================================================
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        '==================CODING FOR MOVE FORM==================
        If drag Then
            ' Subtracting the offset saved at mouse-down keeps the grab point under the cursor;
            ' for example, a cursor at (500,300) with offset (40,10) puts the form at Left 460 and
            ' Top 290.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        '======================CODING FOR MOVE FORM=======================================================================
        drag = True  'Sets drag to true so the FormMover procedure can move the form. 
        ' The offset is the cursor's distance from the form's top-left corner at the moment the
        ' label is pressed.
        mousex = Windows.Forms.Cursor.Position.X - Left 'Sets mousex to the current position of the mouse minus the form left. 
        mousey = Windows.Forms.Cursor.Position.Y - Top  'Sets mousey to the current position of the mouse minus the form top. 
        '=================================================================================================================
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        '=======================CODING FOR MOVE FORM=======================
        drag = False
        ' Repaints the form once dragging has stopped.
        Me.Refresh()
        '==================================================================
    End Sub

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending grid edit into the dataset first, so UpdateAll
        ' writes that change back along with the other changed tables.
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub ExcelImportFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim chDate As String
        chDate = "dd/MM/yyyy"

        Dim RegistryLocation As String
        Dim KeyValue As String
        RegistryLocation = "HKEY_CURRENT_USER\Control Panel\International"
        KeyValue = "sShortDate"

        ' This changes the short date pattern for the whole Windows user account, not just this
        ' form, and it happens every time the form loads.
        Registry.SetValue(RegistryLocation, KeyValue, chDate)
        '''''''''''''''DATE STYLE IN REGISTRY SET as dd/MM/yyyy''''''''''''''''''''

        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Each adapter, like the item adapter above it, gets the same connection string from
        ' Form1's text box, so all tables come from one database.
        UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BatchHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Each Fill loads rows from the adapter's query into the matching DataTable of
        ' DordaFenDBDataSet, and the form's bindings read from those tables.
        Me.BatchHeadTableAdapter.Fill(Me.DordaFenDBDataSet.BatchHead)
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        Me.RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)
        Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)


        ''''''''''''''''''''''PERMISSION CODING''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        ' Closing first keeps Open from failing if con21 was left open by an earlier load.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The permission row is found by user name and a fixed voucher name; if no row matches,
        ' newpermission keeps whatever text it already had.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Stock Import From Excel'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader
        If dr21.Read Then
            newpermission.Text = dr21.Item(0).ToString
        End If
        con21.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
    End Sub

    Private Sub ExcelImportFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretching the rectangle to the form's current size on every activation keeps the border
        ' drawn around the whole window.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            ' The default filter index is 1, so the dialog starts on All Files and any file type
            ' can be picked.
            OpenFileDialog.Filter = "All Files (*.*)|*.*|Excel Files (*.xlsx)|*.xlsx|xls Files (*.xls)|*.xls"

            If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim newfile As System.IO.FileInfo
                newfile = New System.IO.FileInfo(OpenFileDialog.FileName)
                Dim FNAME = OpenFileDialog.FileName
                excel = newfile.FullName
                ' The ACE OLEDB provider opens the workbook, and the query reads only a sheet
                ' named Sheet1, so a workbook without that sheet lands in the Catch block.
                conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + excel + ";Extended Properties=Excel 12.0;")
                dta = New System.Data.OleDb.OleDbDataAdapter("select * from [Sheet1$]", conn)
                dts = New System.Data.DataSet
                ' The DataSet table is named with the brackets included, so DataMember has to use
                ' exactly the same string to find it.
                dta.Fill(dts, "[Sheet1$]")
                DataGridView1.DataSource = dts
                DataGridView1.DataMember = "[Sheet1$]"
                conn.Close()

            End If
        Catch ex As Exception
            ' Errors such as a missing sheet or provider are shown to the user, and the connection
            ' is closed afterwards.
            MsgBox(ex.Message)
            conn.Close()
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ImportBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        TotCount.Text = Me.DataGridView1.RowCount
        ' With no current cell, for example when nothing has been loaded yet, CurrentCell is
        ' Nothing and the handler stops here.
        If Me.DataGridView1.CurrentCell Is Nothing Then Exit Sub
        Index.Text = Me.DataGridView1.CurrentCell.RowIndex
        ' SendWait delivers the keys to whichever control has focus: Tab moves focus forward and
        ' Enter is pressed there, with short pauses between the keystrokes.
        System.Threading.Thread.Sleep(100)
        SendKeys.SendWait("{TAB}")
        System.Threading.Thread.Sleep(10)
        SendKeys.SendWait("{ENTER}")
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Enabling Timer1 makes it raise Tick events at its Interval until it is disabled again.
        Timer1.Enabled = True
    End Sub


End Class
