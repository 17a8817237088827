''' <summary>
''' Shows the picture of the item selected in whichever listing form is open, loading a JPEG named
''' after the item code from the Items folder under the path in MdiMainFrm.PathTxt. On load, the
''' form checks ProductListFrm, ItemSearchFrm and MainTransaction2 in turn, and each one that is
''' visible replaces the image. Each image is copied into a new Bitmap, and the form disposes that
''' copy when it closes.
''' </summary>
Public Class PictureFrm

    Private Sub PictureFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any error, such as a missing file or no current row, jumps to the end and leaves the
        ' last image set, possibly none.
        On Error GoTo err_handle
        ' These checks are separate Ifs rather than ElseIf, so when several forms are visible the
        ' last matching one decides the picture.
        If ProductListFrm.Visible = True Then


            ItemImagePictureBox1.Image = Nothing

            Dim _Filename As String

            Dim _Path As String

            _Filename = ProductListFrm.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value + ".jpg"

            ' For example, a path of C:\Data and code A100 give C:\Data\Items\A100.jpg.
            _Path = MdiMainFrm.PathTxt.Text + "\Items\"

            ItemImagePictureBox1.Image = LoadImageCopy(_Path & _Filename)
        End If
        If ItemSearchFrm.Visible = True Then
            ItemImagePictureBox1.Image = Nothing

            Dim _Filename As String

            Dim _Path As String

            _Filename = ItemSearchFrm.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value + ".jpg"

            _Path = MdiMainFrm.PathTxt.Text + "\Items\"

            ItemImagePictureBox1.Image = LoadImageCopy(_Path & _Filename)
        End If

        ' The item grid being visible selects its column 3, and its being hidden selects column 17
        ' of the transactions grid.
        If MainTransaction2.Visible = True And MainTransaction2.ItemHeadTblDataGridView.Visible = True Then

            ItemImagePictureBox1.Image = Nothing

            Dim _Filename As String

            Dim _Path As String

            _Filename = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value + ".jpg"

            _Path = MdiMainFrm.PathTxt.Text + "\Items\"

            ItemImagePictureBox1.Image = LoadImageCopy(_Path & _Filename)
        End If

        If MainTransaction2.Visible = True And MainTransaction2.ItemHeadTblDataGridView.Visible = False Then

            ItemImagePictureBox1.Image = Nothing

            Dim _Filename As String

            Dim _Path As String

            _Filename = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value + ".jpg"

            _Path = MdiMainFrm.PathTxt.Text + "\Items\"

            ItemImagePictureBox1.Image = LoadImageCopy(_Path & _Filename)
        End If
err_handle:
    End Sub

    Private Sub PictureFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Function LoadImageCopy(path As String) As Image
        ' Copying into a new Bitmap and disposing the original releases the file, so it is not
        ' held open while shown.
        Using img As Image = Image.FromFile(path)
            Return New Bitmap(img)
        End Using
    End Function
    Private Sub PictureFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If ItemImagePictureBox1.Image IsNot Nothing Then
            ItemImagePictureBox1.Image.Dispose()
            ItemImagePictureBox1.Image = Nothing
        End If
    End Sub
    Private Sub ItemImagePictureBox1_Click(sender As Object, e As EventArgs) Handles ItemImagePictureBox1.Click

    End Sub
End Class
