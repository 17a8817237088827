' Provides a dialog for editing up to ten reference text values and six reference images that
' belong to the transaction screen. Their captions are stored as VCRefHead rows. On load, the
' dialog fills and filters those rows for the current voucher, shows each row's ten captions in
' labels, and copies the transaction screen's values and images into its own controls. OK (or F6)
' copies them back and closes the dialog. Admins can dock the caption editor over the form and
' save captions to the database, which also refreshes the labels. The form has no usable title bar
' and is moved by dragging MoveLbl, which shares the drag flag and cursor offset fields between
' the three mouse handlers.
Namespace Global.DordaFen
Public Class CustomRefTR
    Private Sub VCRefHeadBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCRefHeadBindingNavigatorSaveItem.Click
        ' The save sequence is the same as SaveBtn's: Validate commits the focused control's
        ' pending edit, EndEdit pushes it into the bound row, and UpdateAll writes every changed
        ' table in the dataset. Unlike SaveBtn, it does not refresh the caption labels.
        Me.Validate()
        Me.VCRefHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    ''' <summary>
    ''' The drag flag is set only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold
    ''' the cursor's offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor. For example, a
            ' press at screen X 500 on a form at Left 300 stores 200; when the cursor reaches 520,
            ' Left becomes 320.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used, not e.X and e.Y, because those are relative to the label,
        ' while Top and Left are screen positions.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes without copying anything back, so edits made in this dialog are discarded on the
        ' transaction screen.
        Me.Close()
    End Sub

    Private Sub CustomRefTR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill. It is read from a text control on the
        ' main frame.
        Me.VCRefHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ' Fill loads every VCRefHead row. The filter below then narrows the rows in memory to the
        ' current voucher.
        Me.VCRefHeadTableAdapter.Fill(Me.DordaFenDBDataSet.VCRefHead)
        ' The voucher name comes from the second cell of the transaction screen's current voucher
        ' row; without a current row no caption row matches. Single quotes are doubled so a name
        ' containing an apostrophe still forms a valid filter expression.
        Dim currentVoucher As String = ""
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            currentVoucher = Convert.ToString(MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
        End If
        VCRefHeadBindingSource.Filter = "RefVoucher = '" & currentVoucher.Replace("'", "''") & "'"

        ' The HRef text boxes are bound to the current filtered row. Their values become the
        ' captions shown beside the ten reference fields.
        Label71.Text = HRef1TextBox.Text
        Label72.Text = HRef2TextBox.Text
        Label73.Text = HRef3TextBox.Text
        Label74.Text = HRef4TextBox.Text
        Label75.Text = HRef5TextBox.Text
        Label76.Text = HRef6TextBox.Text
        Label77.Text = HRef7TextBox.Text
        Label78.Text = HRef8TextBox.Text
        Label79.Text = HRef9TextBox.Text
        Label80.Text = HRef10TextBox.Text

        ' Values are pulled only while the transaction screen is visible. Otherwise the controls
        ' keep their designer defaults.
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

            ' Assigning Image shares the same Image objects between the two forms rather than
            ' creating new ones.
            ReferPic1.Image = MainTransaction2.ReferPic1.Image
            ReferPic2.Image = MainTransaction2.ReferPic2.Image
            ReferPic3.Image = MainTransaction2.ReferPic3.Image
            ReferPic4.Image = MainTransaction2.ReferPic4.Image
            ReferPic5.Image = MainTransaction2.ReferPic5.Image
            ReferPic6.Image = MainTransaction2.ReferPic6.Image
            ' The link labels carry each image's file path alongside the picture.
            ReferPicLink1.Text = MainTransaction2.ReferPicLink1.Text
            ReferPicLink2.Text = MainTransaction2.ReferPicLink2.Text
            ReferPicLink3.Text = MainTransaction2.ReferPicLink3.Text
            ReferPicLink4.Text = MainTransaction2.ReferPicLink4.Text
            ReferPicLink5.Text = MainTransaction2.ReferPicLink5.Text
            ReferPicLink6.Text = MainTransaction2.ReferPicLink6.Text

        End If
    End Sub

    Private Sub okbtn_Click(sender As Object, e As EventArgs) Handles okbtn.Click
        ' If the transaction screen is hidden, nothing is copied and the dialog stays open. The
        ' Close call is inside this branch.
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

            ' Images and paths go back as a pair, so each ReferPicLink path still matches its
            ' picture on the transaction screen.
            MainTransaction2.ReferPic1.Image = ReferPic1.Image
            MainTransaction2.ReferPic2.Image = ReferPic2.Image
            MainTransaction2.ReferPic3.Image = ReferPic3.Image
            MainTransaction2.ReferPic4.Image = ReferPic4.Image
            MainTransaction2.ReferPic5.Image = ReferPic5.Image
            MainTransaction2.ReferPic6.Image = ReferPic6.Image
            MainTransaction2.ReferPicLink1.Text = ReferPicLink1.Text
            MainTransaction2.ReferPicLink2.Text = ReferPicLink2.Text
            MainTransaction2.ReferPicLink3.Text = ReferPicLink3.Text
            MainTransaction2.ReferPicLink4.Text = ReferPicLink4.Text
            MainTransaction2.ReferPicLink5.Text = ReferPicLink5.Text
            MainTransaction2.ReferPicLink6.Text = ReferPicLink6.Text
            Me.Close()
        End If
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Me.Validate()
        Me.VCRefHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        ' The labels were set only at load, so they are refreshed here to show the captions that
        ' were just saved.
        Label71.Text = HRef1TextBox.Text
        Label72.Text = HRef2TextBox.Text
        Label73.Text = HRef3TextBox.Text
        Label74.Text = HRef4TextBox.Text
        Label75.Text = HRef5TextBox.Text
        Label76.Text = HRef6TextBox.Text
        Label77.Text = HRef7TextBox.Text
        Label78.Text = HRef8TextBox.Text
        Label79.Text = HRef9TextBox.Text
        Label80.Text = HRef10TextBox.Text
        ' Reverses the Fill docking set by the admin link, returning Panel1 to its undocked layout
        ' after saving.
        Panel1.Dock = DockStyle.None
    End Sub

    Private Sub CustomRefTR_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation. It stretches RectangleShape2 to the form's current size,
        ' anchored at the origin.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Access is decided by comparing the main frame's role label text with "Admin". Fill
        ' docking lets Panel1 take over the form to expose the caption editor.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            Panel1.Dock = DockStyle.Fill
        Else
            MsgBox("Admin's Only.")
        End If
    End Sub

    Private Sub CustomRefTR_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F6 Then
            ' Reuses the OK handler, so F6 has the same visibility rule and close behaviour as the
            ' button.
            okbtn_Click(sender, e)
        End If
    End Sub

    Private Sub ReferPic1_Click(sender As Object, e As EventArgs) Handles ReferPic1.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            ' Cancelling the dialog leaves both the picture and its stored path unchanged.
            ' ReferPic2 through ReferPic6 follow the same pattern for their own picture and link.
            If ofd.ShowDialog() = DialogResult.OK Then
                ' The path is stored before loading because the link text, not the picture, is
                ' what the image is read from. The path is also handed back to the transaction
                ' screen on OK.
                ReferPicLink1.Text = ofd.FileName
                ReferPic1.Load(ReferPicLink1.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub

    Private Sub ReferPic2_Click(sender As Object, e As EventArgs) Handles ReferPic2.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Same as ReferPic1: the chosen path goes into ReferPicLink2 and the picture is
                ' loaded from it.
                ReferPicLink2.Text = ofd.FileName
                ReferPic2.Load(ReferPicLink2.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub

    Private Sub ReferPic3_Click(sender As Object, e As EventArgs) Handles ReferPic3.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Same as ReferPic1, for the third picture and link pair.
                ReferPicLink3.Text = ofd.FileName
                ReferPic3.Load(ReferPicLink3.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub

    Private Sub ReferPic4_Click(sender As Object, e As EventArgs) Handles ReferPic4.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Same as ReferPic1, for the fourth picture and link pair.
                ReferPicLink4.Text = ofd.FileName
                ReferPic4.Load(ReferPicLink4.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub

    Private Sub ReferPic5_Click(sender As Object, e As EventArgs) Handles ReferPic5.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Same as ReferPic1, for the fifth picture and link pair.
                ReferPicLink5.Text = ofd.FileName
                ReferPic5.Load(ReferPicLink5.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub

    Private Sub ReferPic6_Click(sender As Object, e As EventArgs) Handles ReferPic6.Click
        Using ofd As New OpenFileDialog()
            ofd.Title = "Select Image"
            ofd.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
            ofd.Multiselect = False
            If ofd.ShowDialog() = DialogResult.OK Then
                ' Same as ReferPic1, for the sixth and last picture and link pair.
                ReferPicLink6.Text = ofd.FileName
                ReferPic6.Load(ReferPicLink6.Text) ' Load image into PictureBox
            End If
        End Using
    End Sub
End Class
End Namespace
