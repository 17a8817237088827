''' <summary>
''' A draggable training form that loads training rows for one application into a grid, lets the
''' user filter them by module and add new rows, and shows each visible row as a colour-coded button
''' that opens that row's video link in the browser. Choosing a module sets the binding filter and
''' then rebuilds the button panel from whatever rows the grid shows, so the buttons always follow
''' the current filter.
''' </summary>
Public Class FullTraining
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner so that MouseMove can keep that
    ''' offset while dragging, instead of snapping the corner to the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Trainin_TBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trainin_TBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.Trainin_TBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenTrainingDataSet)

    End Sub

    Private Sub FullTraining_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is taken from a text box before the first fill, so the adapter
        ' queries whatever database that box holds.
        Trainin_TBLTableAdapter.Connection.ConnectionString = TextBox1.Text
        Me.Trainin_TBLTableAdapter.FillByApp(Me.DordaFenTrainingDataSet.Trainin_TBL, "DordaFen ERP")
    End Sub

    Private Sub addbtn_Click(sender As Object, e As EventArgs) Handles addbtn.Click
        Dim a As Integer
        Dim i As Integer = FlowLayoutPanel1.Controls.Count - 1

        ' Walks backwards because RemoveAt shifts later controls down; a forward loop would skip
        ' every control that follows a removed one.
        For a = i To 0 Step -1

            ' Every control whose text differs from this fixed string is removed and disposed, so
            ' only a control with exactly that text survives a rebuild.
            If FlowLayoutPanel1.Controls(a).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim old As Control = FlowLayoutPanel1.Controls(a)
                FlowLayoutPanel1.Controls.RemoveAt(a)
                old.Dispose()
            End If

        Next
        a = 0
        For a = 0 To Trainin_TBLDataGridView.RowCount - 1
            Dim tb As New Button
            With tb
                .Size = New System.Drawing.Size(240, 80)

                .Text = Trainin_TBLDataGridView.Rows(a).Cells(3).Value
                ' The Tag carries the link to btnsearch_Click, which reads it back when this
                ' button is clicked.
                .Tag = Trainin_TBLDataGridView.Rows(a).Cells(4).Value ' watch column 4 (i.e. link in this case)
                .TextAlign = ContentAlignment.MiddleLeft
                .FlatStyle = FlatStyle.Flat
                .Font = addbtn.Font
                .ForeColor = Color.Orange
                ' Advances the shared colour cycle once per button, so consecutive buttons get
                ' different colours, e.g. the first three rows after a reset get DarkGreen,
                ' DarkMagenta and DarkBlue.
                ColorBtn_Click(sender, e)
                .BackColor = ColorBtn.BackColor


            End With
            FlowLayoutPanel1.Controls.Add(tb)
            AddHandler tb.Click, AddressOf btnsearch_Click
        Next




    End Sub

    Private Sub btnsearch_Click(sender As Object, e As EventArgs) Handles btnsearch.Click
        'open web site
        Dim url As String
        Dim link As Uri = Nothing

        ' A missing Tag becomes an empty string, which TryCreate rejects, so nothing opens; only
        ' absolute http or https links are launched.
        url = If(sender.Tag, "").ToString
        If Uri.TryCreate(url, UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(link.AbsoluteUri)
        End If


    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' AddNew starts a fresh row, and the bound text boxes filled next write into it; EndEdit
        ' commits that row before UpdateAll sends it to the database.
        Me.Trainin_TBLBindingSource.AddNew()

        ApplicationTextBox.Text = appcombo.Text
        ModuleTextBox.Text = moduletxt.Text
        HeadingTextBox.Text = HEADINGTXT.Text
        VideoLinkTextBox.Text = LINKTXT.Text

        Me.Validate()
        Me.Trainin_TBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenTrainingDataSet)
    End Sub

    Private Sub ColorBtn_Click(sender As Object, e As EventArgs) Handles ColorBtn.Click
        ' Val treats empty or non-numeric text as 0, so the first click yields 1 and DarkRed. At
        ' 10 the colour is Crimson and the text resets to 1, so the next click gives 2, and
        ' DarkRed is not shown again.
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
        If ColorBtn.Text >= 10 Then ColorBtn.Text = 1
    End Sub

    Private Sub FillByAppToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAppToolStripButton.Click
        Try
            Me.Trainin_TBLTableAdapter.FillByApp(Me.DordaFenTrainingDataSet.Trainin_TBL, ApplicationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ModuleCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ModuleCombo.SelectedIndexChanged
        ' Doubling single quotes keeps a module name such as O'Neil from breaking the filter
        ' expression.
        Trainin_TBLBindingSource.Filter = "Module = '" & ModuleCombo.Text.Replace("'", "''") & "'"
        addbtn_Click(sender, e)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
