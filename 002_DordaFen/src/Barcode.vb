' Turns typed text into a CODE_128 barcode image, copies the screen area under PictureBox2 into a
' shared 190x190 bitmap, and builds a chart-of-accounts tree from SQL Server. The connection
' string comes from Form1's DTConText text box. Choosing a tree node fills TextBox1 to TextBox4
' with its path from the root. That also replaces the barcode input text.
Imports System.Data.SqlClient
Imports ZXing
Imports ZXing.Common

Namespace Global.DordaFen
Public Class Barcode


    Dim con633 As New SqlConnection

    Dim cmd633 As New SqlCommand

    Dim reader As SqlDataReader

    ''' <summary>
    ''' Every capture draws into this one bitmap through gfx, so a new capture overwrites the last
    ''' one.
    ''' </summary>
    Dim pic As New Bitmap(190, 190)
    Dim gfx As Graphics = Graphics.FromImage(pic)
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(TextBox1.Text) Then Return
        Dim barWriter As New BarcodeWriter() With {.Format = BarcodeFormat.CODE_128}
        PictureBox1.Image = barWriter.Write(TextBox1.Text)
    End Sub

    Private Sub Barcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The screen point is the form's screen position plus PictureBox2's offset plus fixed
        ' margins. A 190x190 block is copied from there into the bitmap's top-left corner.
        gfx.CopyFromScreen(New Point(Me.Location.X + PictureBox2.Location.X + 4, Me.Location.Y + PictureBox2.Location.Y + 30), New Point(0, 0), pic.Size)

        PictureBox2.Image = pic
        PictureBox3.Image = pic
        ' PictureBox3 keeps the capture and PictureBox2 is emptied.
        PictureBox2.Image = Nothing
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                ' Ordering by serial makes a parent with a lower serial exist before its children.
                ' With rows (1,0), (5,1), (3,5), row 3 arrives before 5, finds no parent, and is
                ' dropped.
                Using cmd As New SqlCommand("SELECT COASerial, COAParantSerial, COAAccount FROM ChartOfAccounts ORDER BY COASerial", con)
                    Dim reader As SqlDataReader = cmd.ExecuteReader()
                    Dim nodeDictionary As New Dictionary(Of Integer, TreeNode)()

                    TreeView1.Nodes.Clear()

                    While reader.Read()
                        Dim serial As Integer = CInt(reader("COASerial"))
                        Dim parentSerial As Integer = CInt(reader("COAParantSerial"))
                        Dim account As String = reader("COAAccount").ToString()

                        Dim newNode As New TreeNode(account)
                        newNode.Tag = serial
                        ' A repeated serial replaces the earlier entry, so later children attach
                        ' to the newer node.
                        nodeDictionary(serial) = newNode

                        If parentSerial = 0 Then
                            TreeView1.Nodes.Add(newNode)
                        Else
                            If nodeDictionary.ContainsKey(parentSerial) Then
                                nodeDictionary(parentSerial).Nodes.Add(newNode)
                            End If
                        End If
                    End While

                    reader.Close()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Clearing first keeps a shallower selection from leaving stale text behind.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        Dim selectedNode As TreeNode = e.Node
        Dim breadCrumb As New List(Of String)

        ' Walks up to the root and inserts each name at the front, so index 0 is the root. Assets
        ' > Cash > Bank fills three boxes, and levels past four are ignored.
        While selectedNode IsNot Nothing
            breadCrumb.Insert(0, selectedNode.Text)
            selectedNode = selectedNode.Parent
        End While

        ' Display the breadcrumb in the text boxes (TextBox 1, 2, 3, and 4)
        If breadCrumb.Count > 0 Then
            TextBox1.Text = breadCrumb(0)
        End If

        If breadCrumb.Count > 1 Then
            TextBox2.Text = breadCrumb(1)
        End If

        If breadCrumb.Count > 2 Then
            TextBox3.Text = breadCrumb(2)
        End If

        If breadCrumb.Count > 3 Then
            TextBox4.Text = breadCrumb(3)
        End If
    End Sub
End Class
End Namespace
