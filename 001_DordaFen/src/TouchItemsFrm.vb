''' <summary>
''' Builds a touch menu of category and item buttons from two database tables and passes the chosen
''' item to the transaction form. On load, both tables are filled and the category buttons are
''' created. Clicking a category filters the items and rebuilds the item buttons. Clicking an item
''' sends its value to MainTransaction2 as a barcode search. Two counter buttons hold the colour
''' cycles for the generated buttons, so the order of clicks decides each button's colour.
''' </summary>
Public Class TouchItemsFrm

    ''' <summary>
    ''' Validate and EndEdit push pending grid edits into the dataset first, so UpdateAll writes
    ''' them back through the table adapters.
    ''' </summary>
    Private Sub CategoryHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CategoryHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub TouchItemsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string comes from the main form and must be set before Fill, or each
        ' adapter queries with its designer default.
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        ' Builds the first set of category buttons from the rows just loaded.
        CategoryAdd_Click(sender, e)
    End Sub

    Private Sub CategoryAdd_Click(sender As Object, e As EventArgs) Handles CategoryAdd.Click
        Dim x As Integer
        'remove previously added buttons
        For index As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel1.Controls(index).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel1.Controls(index)
                FlowLayoutPanel1.Controls.RemoveAt(index)
                ' Image.FromFile keeps the picture file open until the image is disposed, so
                ' disposing here frees it before new buttons reload the same files.
                If oldCtl.BackgroundImage IsNot Nothing Then oldCtl.BackgroundImage.Dispose()
                oldCtl.Dispose()
            End If
        Next
        x = 0
        ' RowCount minus one is stored as a string and read back with Val. For example, 40 rows
        ' gives "39", which is over 27, so the Do loop below makes exactly 28 buttons (x = 0 to
        ' 27). With 20 rows, the For branch makes 20.
        Dim TestVal As String = CategoryHeadDataGridView.RowCount - 1
        If Val(TestVal) > 27 Then
            x = 0
            Do
                Dim butt As New Button
                With butt
                    .Size = New Size(140, 80)
                    .Text = CategoryHeadDataGridView.Rows(x).Cells(0).Value
                    .TextAlign = ContentAlignment.BottomCenter
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .FlatStyle = FlatStyle.Flat
                    .ForeColor = Color.Orange
                    ' Advances the shared colour counter, so each new category button takes the
                    ' next colour in ColorBtn's cycle.
                    ColorBtn_Click(sender, e)
                    .BackColor = ColorBtn.BackColor
                    ' The picture is looked up by the first cell's text plus ".jpg" under the main
                    ' form's path; when no such file exists, the button keeps only its colour.
                    Dim imagename As String = CategoryHeadDataGridView.Rows(x).Cells(0).Value + ".jpg"
                    Dim Categorypath As String
                    Categorypath = MdiMainFrm.PathTxt.Text & "\Category\"

                    If IO.File.Exists(Categorypath & imagename) Then
                        .BackgroundImage = Image.FromFile(Categorypath & imagename)
                    End If
                End With
                FlowLayoutPanel1.Controls.Add(butt)
                AddHandler butt.Click, AddressOf BtnCatg_Click
                x += 1
            Loop Until x > 27
        Else
            For x = 0 To CategoryHeadDataGridView.RowCount - 1
                Dim butt As New Button
                With butt
                    .Size = New Size(140, 80)
                    .Text = CategoryHeadDataGridView.Rows(x).Cells(0).Value
                    .TextAlign = ContentAlignment.BottomCenter
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .FlatStyle = FlatStyle.Flat
                    .ForeColor = Color.Orange
                    ColorBtn_Click(sender, e)
                    .BackColor = ColorBtn.BackColor
                    Dim imagename As String = CategoryHeadDataGridView.Rows(x).Cells(0).Value + ".jpg"
                    Dim Categorypath As String
                    Categorypath = MdiMainFrm.PathTxt.Text & "\Category\"

                    If IO.File.Exists(Categorypath & imagename) Then
                        .BackgroundImage = Image.FromFile(Categorypath & imagename)
                    End If
                End With
                FlowLayoutPanel1.Controls.Add(butt)
                AddHandler butt.Click, AddressOf BtnCatg_Click
            Next

        End If
    End Sub

    Sub BtnCatg_Click(sender As Object, e As EventArgs)
        Dim ButCtxt As String = sender.Text.ToString
        ' Single quotes are doubled so the name stays inside the filter literal, e.g. Kid's
        ' becomes ItemCategory ='Kid''s'. The filter is set before the item grid rows are read
        ' below.
        ItemHeadTblBindingSource.Filter = "ItemCategory ='" + ButCtxt.Replace("'", "''") + "'"

        'remove previously added buttons
        For index As Integer = FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel2.Controls(index).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel2.Controls(index)
                FlowLayoutPanel2.Controls.RemoveAt(index)
                If oldCtl.BackgroundImage IsNot Nothing Then oldCtl.BackgroundImage.Dispose()
                oldCtl.Dispose()
            End If
        Next
        Dim x As Integer
        x = 0
        Dim TestVal As String = ItemHeadTblDataGridView.RowCount - 1
        ' Same cap pattern as the categories: 52 or more grid rows give "51" or higher, and
        ' exactly 51 buttons are built (x = 0 to 50).
        If Val(TestVal) > 50 Then
            x = 0
            Do
                Dim butt As New Button
                With butt
                    .Size = New Size(100, 100)
                    .Text = ItemHeadTblDataGridView.Rows(x).Cells(0).Value
                    ' The button Name holds the second cell's value, which BtnItm_Click later
                    ' sends as the search text. The third cell names the picture file.
                    .Name = ItemHeadTblDataGridView.Rows(x).Cells(1).Value
                    .TextAlign = ContentAlignment.BottomCenter
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .FlatStyle = FlatStyle.Flat
                    colorbtn2_Click(sender, e)
                    .BackColor = colorbtn2.BackColor
                    Dim imagename As String = ItemHeadTblDataGridView.Rows(x).Cells(2).Value + ".jpg"
                    Dim itempath As String
                    itempath = MdiMainFrm.PathTxt.Text & "\Items\"

                    If IO.File.Exists(itempath & imagename) Then
                        .BackgroundImage = Image.FromFile(itempath & imagename)
                    End If
                End With
                FlowLayoutPanel2.Controls.Add(butt)
                AddHandler butt.Click, AddressOf BtnItm_Click
                x += 1
            Loop Until x > 50
        Else
            For x = 0 To ItemHeadTblDataGridView.RowCount - 1
                Dim butt As New Button
                With butt
                    .Size = New Size(100, 100)
                    .Text = ItemHeadTblDataGridView.Rows(x).Cells(0).Value
                    .Name = ItemHeadTblDataGridView.Rows(x).Cells(1).Value
                    .TextAlign = ContentAlignment.BottomCenter
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .FlatStyle = FlatStyle.Flat
                    colorbtn2_Click(sender, e)
                    .BackColor = colorbtn2.BackColor
                    Dim imagename As String = ItemHeadTblDataGridView.Rows(x).Cells(2).Value + ".jpg"
                    Dim itempath As String
                    itempath = MdiMainFrm.PathTxt.Text & "\Items\"

                    If IO.File.Exists(itempath & imagename) Then
                        .BackgroundImage = Image.FromFile(itempath & imagename)
                    End If
                End With
                FlowLayoutPanel2.Controls.Add(butt)
                AddHandler butt.Click, AddressOf BtnItm_Click
            Next
        End If
        ' Resets the item colour counter. The next increment makes it 2, so every rebuilt item
        ' list starts at HotPink.
        colorbtn2.Text = 1
    End Sub

    Public Sub BtnItm_Click(sender As Object, e As EventArgs)
        ' Item clicks do nothing unless the transaction form is showing. Otherwise they set
        ' barcode mode, load the button's Name into the search box and start that form's timer to
        ' process it.
        If MainTransaction2.Visible Then
            Dim BtnName As String = sender.Name.ToString
            MainTransaction2.ItemSearchModeComboBox.Text = "Barcode Scan"
            MainTransaction2.SearchText2.Text = BtnName
            MainTransaction2.touchentertmr.Enabled = True
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Panel5_Paint(sender As Object, e As PaintEventArgs) Handles Panel5.Paint

    End Sub

    Private Sub FlowLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub

    Private Sub FlowLayoutPanel2_Paint(sender As Object, e As PaintEventArgs) Handles FlowLayoutPanel2.Paint

    End Sub

    Private Sub ColorBtn_Click(sender As Object, e As EventArgs) Handles ColorBtn.Click
        ' Val of empty text is 0, so the first call gives "1" and DarkRed.
        ColorBtn.Text = Val(ColorBtn.Text) + 1
        If ColorBtn.Text = "1" Then ColorBtn.BackColor = Color.DarkRed
        If ColorBtn.Text = "2" Then ColorBtn.BackColor = Color.DarkGreen
        If ColorBtn.Text = "3" Then ColorBtn.BackColor = Color.DarkMagenta
        If ColorBtn.Text = "4" Then ColorBtn.BackColor = Color.DarkBlue
        If ColorBtn.Text = "5" Then ColorBtn.BackColor = Color.DarkSlateGray
        If ColorBtn.Text = "6" Then ColorBtn.BackColor = Color.SaddleBrown
        If ColorBtn.Text = "7" Then ColorBtn.BackColor = Color.Indigo
        If ColorBtn.Text = "8" Then ColorBtn.BackColor = Color.MidnightBlue
        If ColorBtn.Text = "9" Then ColorBtn.BackColor = Color.DarkOliveGreen
        If ColorBtn.Text = "10" Then ColorBtn.BackColor = Color.Crimson
        ' The text is converted to a number for this comparison. After "10" (Crimson) it is set
        ' back to 1, so the next call gives 2. Later passes cycle through the nine colours
        ' DarkGreen to Crimson and never repeat DarkRed.
        If ColorBtn.Text >= 10 Then ColorBtn.Text = 1
    End Sub

    Private Sub colorbtn2_Click(sender As Object, e As EventArgs) Handles colorbtn2.Click
        ' Same counter scheme as ColorBtn, with light colours for item buttons. From "10"
        ' (LightPink) the text drops to 1, and the next call yields HotPink.
        colorbtn2.Text = Val(colorbtn2.Text) + 1
        If colorbtn2.Text = "1" Then colorbtn2.BackColor = Color.LightBlue
        If colorbtn2.Text = "2" Then colorbtn2.BackColor = Color.HotPink
        If colorbtn2.Text = "3" Then colorbtn2.BackColor = Color.PaleGoldenrod
        If colorbtn2.Text = "4" Then colorbtn2.BackColor = Color.LightGreen
        If colorbtn2.Text = "5" Then colorbtn2.BackColor = Color.LightSteelBlue
        If colorbtn2.Text = "6" Then colorbtn2.BackColor = Color.Thistle
        If colorbtn2.Text = "7" Then colorbtn2.BackColor = Color.Lavender
        If colorbtn2.Text = "8" Then colorbtn2.BackColor = Color.Aquamarine
        If colorbtn2.Text = "9" Then colorbtn2.BackColor = Color.SteelBlue
        If colorbtn2.Text = "10" Then colorbtn2.BackColor = Color.LightPink
        If colorbtn2.Text >= 10 Then colorbtn2.Text = 1
    End Sub
End Class
