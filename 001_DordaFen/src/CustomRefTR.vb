''' <summary>
''' Edits the VCRefHead rows whose RefVoucher matches the voucher selected in MainTransaction2's
''' grid, and exchanges ten reference values with that form. On load it sets the adapter's
''' connection from MdiMainFrm, fills and filters the data, copies the HRef header fields into
''' Label71 to Label80 as captions, and pulls RefTxt1 to RefTxt10 from MainTransaction2 when it is
''' visible. OK or F6 pushes the ten values back and closes the form, while Save writes every
''' dataset change and refreshes the captions. Dragging MoveLbl moves the form.
''' </summary>
Public Class CustomRefTR
    Private Sub VCRefHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VCRefHeadBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the value still being typed into the bound row before
        ' UpdateAll, otherwise that edit would not be saved.
        Me.Validate()
        Me.VCRefHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor: grabbed at
            ' screen X 500 with Left at 400 gives an offset of 100, so a cursor at 650 puts Left
            ' at 550.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used, so the offset is relative to the form rather than to the
        ' label.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub CustomRefTR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, which reads through it.
        Me.VCRefHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.VCRefHeadTableAdapter.Fill(Me.DordaFenDBDataSet.VCRefHead)
        Dim currentVoucher As String = ""
        ' With no current row the voucher stays empty, so the filter matches only rows whose
        ' RefVoucher is an empty string.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            currentVoucher = Convert.ToString(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
        End If
        ' Doubling single quotes stops a voucher containing an apostrophe from ending the filter
        ' literal early.
        VCRefHeadBindingSource.Filter = "RefVoucher = '" & currentVoucher.Replace("'", "''") & "'"

        Me.Label71.Text = HRef1TextBox.Text
        Me.Label72.Text = HRef2TextBox.Text
        Me.Label73.Text = HRef3TextBox.Text
        Me.Label74.Text = HRef4TextBox.Text
        Me.Label75.Text = HRef5TextBox.Text
        Me.Label76.Text = HRef6TextBox.Text
        Me.Label77.Text = HRef7TextBox.Text
        Me.Label78.Text = HRef8TextBox.Text
        Me.Label79.Text = HRef9TextBox.Text
        Me.Label80.Text = HRef10TextBox.Text

        ' Values are copied only while MainTransaction2 is visible, and otherwise the boxes keep
        ' their initial text.
        If MainTransaction2.Visible = True Then
            RefTxt1.Text = MainTransaction2.RefTxt1.Text
            RefTxt2.Text = MainTransaction2.RefTxt2.Text
            RefTxt3.Text = MainTransaction2.RefTxt3.Text
            RefTxt4.Text = MainTransaction2.RefTxt4.Text
            RefTxt5.Text = MainTransaction2.RefTxt5.Text
            RefTxt6.Text = MainTransaction2.RefTxt6.Text
            RefTxt7.Text = MainTransaction2.RefTxt7.Text
            RefTxt8.Text = MainTransaction2.RefTxt8.Text
            RefTxt9.Text = MainTransaction2.RefTxt9.Text
            RefTxt10.Text = MainTransaction2.RefTxt10.Text
        End If
    End Sub

    Private Sub okbtn_Click(sender As Object, e As EventArgs) Handles okbtn.Click
        ' If MainTransaction2 is hidden, OK does nothing and the form stays open.
        If MainTransaction2.Visible = True Then
            MainTransaction2.RefTxt1.Text = RefTxt1.Text
            MainTransaction2.RefTxt2.Text = RefTxt2.Text
            MainTransaction2.RefTxt3.Text = RefTxt3.Text
            MainTransaction2.RefTxt4.Text = RefTxt4.Text
            MainTransaction2.RefTxt5.Text = RefTxt5.Text
            MainTransaction2.RefTxt6.Text = RefTxt6.Text
            MainTransaction2.RefTxt7.Text = RefTxt7.Text
            MainTransaction2.RefTxt8.Text = RefTxt8.Text
            MainTransaction2.RefTxt9.Text = RefTxt9.Text
            MainTransaction2.RefTxt10.Text = RefTxt10.Text
            Me.Close()
        End If
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Me.Validate()
        Me.VCRefHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Label71.Text = HRef1TextBox.Text
        Me.Label72.Text = HRef2TextBox.Text
        Me.Label73.Text = HRef3TextBox.Text
        Me.Label74.Text = HRef4TextBox.Text
        Me.Label75.Text = HRef5TextBox.Text
        Me.Label76.Text = HRef6TextBox.Text
        Me.Label77.Text = HRef7TextBox.Text
        Me.Label78.Text = HRef8TextBox.Text
        Me.Label79.Text = HRef9TextBox.Text
        Me.Label80.Text = HRef10TextBox.Text
        ' Undocking Panel1 leaves the full-form editing view that LinkLabel1 opens.
        Panel1.Dock = DockStyle.None

    End Sub

    Private Sub CustomRefTR_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle is resized on every activation so its outline matches the current form
        ' size.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Only the exact text "Admin" in MdiMainFrm's role label opens the header editor.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            Panel1.Dock = DockStyle.Fill
        Else
            MsgBox("Admin's Only.")
        End If
    End Sub

    Private Sub CustomRefTR_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F6 Then
            okbtn_Click(sender, e)
        End If
    End Sub
End Class
