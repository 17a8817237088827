' Lets the user search, browse and edit item records and see how much stock an item has. On load,
' the item table adapter takes its connection string from a text box on Form1 and then fills the
' dataset. Typing in the search box rebuilds the binding source filter for whichever column the
' mode combo box names. Entering a grid cell runs two sum queries on the transactions table for
' the current row's first cell and shows stock in minus stock out. Both save handlers validate,
' end the pending edit and write every dataset change through the table adapter manager.
Imports System.Data.SqlClient
Public Class ProductContinuationFrm
    ''' <summary>
    ''' The connection and command are shared by both stock queries in CellEnter, and the connection
    ''' is opened and closed around each query.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset from the form's corner at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. For example,
            ' grabbing 30 px right of Left with the cursor now at X=500 gives Left=470.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub


    'Save changes - Item Details
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited and EndEdit pushes the current row into the
        ' dataset, so the last typed value is included in UpdateAll.
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    'On Form Loading.....
    Private Sub ProductContinuationFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Connect the datasets and tables.......
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fill runs after the connection string is set because the adapter connects with that
        ' string.
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        'Set search mode as item name search
        ItemSearchModeComboBox.Text = "Item Name Search"

    End Sub

    'Text changed
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Any error while applying a filter jumps to L0 and ends the handler without a message.
        On Error GoTo L0
        ' The stock shown belonged to the previously selected row, so it is reset whenever the
        ' search text changes.
        AvailableQtyTxt.Text = "View Stock?, Select an item"
        'Search by Item Name
        If ItemSearchModeComboBox.Text = "Item Name Search" Then
            ' Wildcards on both sides match the typed text anywhere in the column. Text that
            ' matches none of the six modes leaves the filter unchanged.
            Me.ItemHeadTblBindingSource.Filter = "ItemName Like '%" & SearchText2.Text & "%'"
        End If
        'Search by Item Code
        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & SearchText2.Text & "%'"
        End If
        'Search by Bar Code
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ' Barcode mode needs the whole value to match, with no wildcards.
            Me.ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & SearchText2.Text & "'"
        End If
        'Search by Other language
        If ItemSearchModeComboBox.Text = "Def Language Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & SearchText2.Text & "%'"
        End If
        'Search by Item Descriptions
        If ItemSearchModeComboBox.Text = "Description Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemDescription Like '%" & SearchText2.Text & "%'"
        End If
        'Search by Tax Class / HSN
        If ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemTAXClass Like '%" & SearchText2.Text & "%'"
        End If
L0:
    End Sub


    'Save changes and close....

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Close()
    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    'See the stock on cell enter....
    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter

        Dim AddStk As String
        Dim ReduceStk As String
        ' Typing in the search box changes the filter, and this check skips the queries for
        ' CellEnter events raised while it has focus.
        If SearchText2.Focused = True Then
            Exit Sub
        End If
        'find total stock in 
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        Try
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = @ItemCode"
            ' The first cell of the current row is used as the item code, and prefixing "" turns
            ' an empty cell into an empty string.
            cmd.Parameters.AddWithValue("@ItemCode", "" & ItemHeadTblDataGridView.CurrentRow.Cells(0).Value)
            cmd.ExecuteNonQuery()
            Dim DR11 As SqlDataReader
            DR11 = cmd.ExecuteReader
            ' SUM returns one row, and when no transactions match its value is NULL, which
            ' ToString turns into an empty string.
            If DR11.Read Then
                AddStk = DR11(0).ToString()
            End If
        Finally
            con.Close()
        End Try

        'Find total stock out....
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        Try
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = @ItemCode"
            cmd.Parameters.AddWithValue("@ItemCode", "" & ItemHeadTblDataGridView.CurrentRow.Cells(0).Value)
            cmd.ExecuteNonQuery()
            Dim DR12 As SqlDataReader
            DR12 = cmd.ExecuteReader
            If DR12.Read Then
                ReduceStk = DR12(0).ToString()
            End If
        Finally
            con.Close()
        End Try

        'Find available Quantities...
        AvailableQtyTxt.Text = Val(AddStk) - Val(ReduceStk)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub ProductContinuationFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each time the form is activated, the rectangle is stretched over the whole form from its
        ' top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SearchText2_GotFocus(sender As Object, e As EventArgs) Handles SearchText2.GotFocus
        ' Focusing the search box clears the shown stock with the same prompt that TextChanged
        ' uses.
        AvailableQtyTxt.Text = "View Stock?, Select an item"
    End Sub
End Class
