''' <summary>
''' Items query: every item of ItemHeadTbl, searched by the mode chosen in ItemSearchModeComboBox,
''' as on ProductListFrm. While it is visible, PictureFrm shows the picture of the item in
''' ItemHeadTblDataGridView.CurrentRow (cell 0 is the item code).
''' </summary>
Public Class ItemSearchFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the items and unit conversions. The search mode starts as the first line of
    ''' LSTItemSearch.dll, the item search mode saved for the item lists.
    ''' </summary>
    Private Sub ItemSearchFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)

        ItemSearchModeComboBox.Text = "Item Name Search"
        Dim ModeFile As String = My.Application.Info.DirectoryPath + "\LSTItemSearch.dll"
        If IO.File.Exists(ModeFile) Then
            Dim Mode As String = IO.File.ReadAllLines(ModeFile).FirstOrDefault()
            If ItemSearchModeComboBox.Items.Contains(Mode) Then
                ItemSearchModeComboBox.Text = Mode
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters the list by SearchText2 in the chosen mode. Barcode Scan matches the whole barcode
    ''' of the item or of one of its unit conversions; the other modes match part of the column.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged, ItemSearchModeComboBox.SelectedIndexChanged
        If SearchText2.Text = "" Then
            ItemHeadTblBindingSource.Filter = ""
            Exit Sub
        End If
        Dim Quoted As String = SearchText2.Text.Replace("'", "''")
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            Dim Filter As String = "ItemBarcode = '" & Quoted & "'"
            For Each Conv As DataRow In DordaFenDBDataSet.UnitConvertionHead.Select("ConvBarcode = '" & Quoted & "'")
                Filter = Filter & " OR ItemCode = '" & Conv("ConvItemCode").ToString.Replace("'", "''") & "'"
            Next
            ItemHeadTblBindingSource.Filter = Filter
            Exit Sub
        End If

        Dim Column As String = "ItemName"
        Select Case ItemSearchModeComboBox.Text
            Case "Item Code Search" : Column = "ItemCode"
            Case "Def Language Search" : Column = "ItemNameOthLang"
            Case "Description Search" : Column = "ItemDescription"
        End Select
        ' Wildcard and bracket characters are matched literally.
        Dim Pattern As String = System.Text.RegularExpressions.Regex.Replace(Quoted, "[\[\]\*%]", "[$0]")
        ItemHeadTblBindingSource.Filter = Column & " Like '%" & Pattern & "%'"
    End Sub

    Private Sub PictureBtn_Click(sender As Object, e As EventArgs) Handles PictureBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        PictureFrm.Show()
        PictureFrm.TopMost = True
    End Sub
End Class
