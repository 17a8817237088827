' Lets the user browse the ChartOfAccounts table as a tree and copy the chosen account's path into
' a ledger form. LoadTree reads every row and nests each one under its parent serial. Selecting a
' node writes its root-to-node path into four text boxes, and SelectBtn copies those boxes to
' whichever ledger form is visible. A right-click menu can add a child row under the selected node
' and then reload the tree. The borderless window is dragged by MoveLbl.
Imports System.Data.SqlClient

Public Class ChatOfAccountsSelector
    ''' <summary>
    ''' Built from Form1's connection text when the form is created and used only by LoadTree, which
    ''' opens and closes it on each call; the other database methods open their own connections.
    ''' </summary>
    Dim con As New SqlConnection(Form1.DTConText.Text)
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, taken at
    ''' MouseDown.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps that offset fixed while dragging: if Left is 100 and the cursor goes down at X
            ' 130, mousex is 30, so a cursor at 200 puts Left at 170.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ChatOfAccountsSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadTree()
    End Sub

    Private Sub LoadTree()
        TreeView1.Nodes.Clear()

        con.Open()
        Dim reader As SqlDataReader = Nothing
        Try

        ' The ordering matters because a row is attached only when its parent serial was already
        ' read; a row whose parent comes later or does not exist never appears in the tree.
        Dim cmd As New SqlCommand("SELECT COAID, COASerial, COAType, COAParantSerial, COAAccount, COAAct FROM ChartOfAccounts ORDER BY COASerial", con)
        reader = cmd.ExecuteReader()

        Dim dict As New Dictionary(Of Decimal, TreeNode)

        While reader.Read()
            Dim node As New TreeNode(reader("COAAccount").ToString())
            node.Tag = reader("COASerial")
            ' A repeated COASerial makes Add throw; the Finally block still closes the reader and
            ' connection.
            dict.Add(Convert.ToDecimal(reader("COASerial")), node)

            Dim parentSerial As Decimal = Convert.ToDecimal(reader("COAParantSerial"))

            ' A parent serial of 0 marks a root node.
            If parentSerial = 0 Then
                TreeView1.Nodes.Add(node)
            ElseIf dict.ContainsKey(parentSerial) Then
                dict(parentSerial).Nodes.Add(node)
            End If
        End While

        Finally
            If reader IsNot Nothing Then reader.Close()
            con.Close()
        End Try

        ' Selecting the first root raises AfterSelect, so the text boxes are filled as soon as the
        ' form loads.
        If TreeView1.Nodes.Count > 0 Then
            TreeView1.SelectedNode = TreeView1.Nodes(0)
            TreeView1.SelectedNode.EnsureVisible()
            TreeView1.Focus()
        End If
    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect

        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""

        Dim node As TreeNode = e.Node
        Dim path As New List(Of String)

        ' Walks up to the root, inserting at the front so the list runs root first; a third-level
        ' node gives three entries and leaves TextBox4 empty, and levels past the fourth are not
        ' shown.
        While node IsNot Nothing
            path.Insert(0, node.Text)
            node = node.Parent
        End While

        If path.Count > 0 Then TextBox1.Text = path(0)
        If path.Count > 1 Then TextBox2.Text = path(1)
        If path.Count > 2 Then TextBox3.Text = path(2)
        If path.Count > 3 Then TextBox4.Text = path(3)

    End Sub

    Private Sub SelectBtn_Click(sender As Object, e As EventArgs) Handles SelectBtn.Click
        ' Both ledger forms are checked separately, so if both are visible both get the values; if
        ' neither is visible, the selector stays open.
        If NewLedgerFrm.Visible = True Then
            NewLedgerFrm.TextBox1.Text = TextBox1.Text
            NewLedgerFrm.TextBox2.Text = TextBox2.Text
            NewLedgerFrm.TextBox3.Text = TextBox3.Text
            NewLedgerFrm.TextBox4.Text = TextBox4.Text

            Me.Close()
        End If

        If EditLedgerFrm.Visible = True Then
            EditLedgerFrm.TextBox1.Text = TextBox1.Text
            EditLedgerFrm.TextBox2.Text = TextBox2.Text
            EditLedgerFrm.TextBox3.Text = TextBox3.Text
            EditLedgerFrm.TextBox4.Text = TextBox4.Text

            Me.Close()
        End If
    End Sub

    Private Sub ChatOfAccountsSelector_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The shape is stretched over the whole form on each activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TreeView1_MouseDown(sender As Object, e As MouseEventArgs) Handles TreeView1.MouseDown
        If e.Button = MouseButtons.Right Then
            ' A right-click selects the node under the pointer first, so Add uses that node as the
            ' parent.
            Dim selectedNode As TreeNode = TreeView1.GetNodeAt(e.X, e.Y)
            If selectedNode IsNot Nothing Then
                TreeView1.SelectedNode = selectedNode
                ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
            End If
        End If
    End Sub

    Private Function GetNextSerial() As Decimal
        Dim nextSerial As Decimal = 1
        Using conNew As New SqlConnection(Form1.DTConText.Text)
            conNew.Open()
            ' With an empty table ISNULL turns the missing maximum into 0, so the first serial is
            ' 1.
            Dim cmd As New SqlCommand("SELECT ISNULL(MAX(COASerial),0)+1 FROM ChartOfAccounts", conNew)
            nextSerial = Convert.ToDecimal(cmd.ExecuteScalar())
        End Using
        Return nextSerial
    End Function

    Private Sub AddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToolStripMenuItem.Click
        ' All four boxes filled means the selected node is at least four levels deep, and adding
        ' under it is refused.
        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then
            Me.TopMost = False
            ' TopMost is dropped so the message box is not hidden behind this form, then restored.
            MsgBox("Adding accounts under subgroups is not permitted. Kindly choose a valid main group.")
            Me.TopMost = True
            Me.Activate()
        Else

            If TreeView1.SelectedNode Is Nothing Then
                MessageBox.Show("Please select a parent account.")
                Exit Sub
            End If

            Dim newAccountName As String = InputBox("Enter new account name:")
            ' InputBox returns an empty string on Cancel, so cancelling and entering nothing both
            ' stop here.
            If newAccountName = "" Then Exit Sub

            Dim parentSerial As Decimal = Convert.ToDecimal(TreeView1.SelectedNode.Tag)

            Dim sameNameCount As Integer
            Using cnCheck As New SqlConnection(Form1.DTConText.Text)
                ' The name is checked against every row in the table, not just the siblings of the
                ' new row.
                Dim cmdCheck As New SqlCommand("SELECT COUNT(*) FROM ChartOfAccounts WHERE COAAccount = @COAAccount",
                                          cnCheck)
                cmdCheck.Parameters.AddWithValue("@COAAccount", newAccountName)
                cnCheck.Open()
                sameNameCount = Convert.ToInt32(cmdCheck.ExecuteScalar())
            End Using

            If sameNameCount > 0 Then
                MessageBox.Show("This account name already exists. Please enter a different name.", "Duplicate Found",
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' The serial is read on its own connection just before the insert.
            Dim nextSerial As Decimal = GetNextSerial()

            'Insert new row
            Using cn As New SqlConnection(Form1.DTConText.Text)
                Dim cmd As New SqlCommand("INSERT INTO ChartOfAccounts (COASerial, COAType, COAParantSerial, COAAccount, COAAct) VALUES (@COASerial, @COAType, @COAParantSerial, @COAAccount, @COAAct)", cn)
                cmd.Parameters.AddWithValue("@COASerial", nextSerial)
                ' Every added row gets the type "SUB GROUP" and the act "Cr", whatever its parent
                ' is.
                cmd.Parameters.AddWithValue("@COAType", "SUB GROUP")
                cmd.Parameters.AddWithValue("@COAParantSerial", parentSerial)
                cmd.Parameters.AddWithValue("@COAAccount", newAccountName)
                cmd.Parameters.AddWithValue("@COAAct", "Cr")

                cn.Open()
                cmd.ExecuteNonQuery()
            End Using

            ' Rebuilding the tree moves the selection back to the first root.
            LoadTree()
        End If
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        Me.TopMost = False
        ' Edit and Delete change no data; each one only shows this menu path.
        MsgBox("Heads > Ledgers > Other Ledgers")
        Me.TopMost = True
        Me.Activate()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Me.TopMost = False
        MsgBox("Heads > Ledgers > Other Ledgers")
        Me.TopMost = True
        Me.Activate()
    End Sub
End Class
