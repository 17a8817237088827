' Lets the user browse and maintain a chart of accounts stored in the ChartOfAccounts table, and
' manage the LedgerHeadTbl ledgers filed under it. On load it gives default classification to
' ledgers that have no title, builds the tree with LoadTree and restores a search mode saved in a
' one-line file beside the executable. Selecting a node writes its root-to-node path into TextBox1
' to TextBox4. Those four boxes then pick the grid query, set the depth rules for adding, renaming
' and deleting nodes, and supply the path handed to the new-ledger form. Each tree node's Tag
' holds its COASerial, the key used for inserts, renames and deletes, and every such change ends
' by rebuilding the tree.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class ChartOfAccounts
    Private con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' The connection string is read once, when the form instance is built, so later edits to that
    ''' text box do not reach this object. Only LoadTree uses this field; the other methods declare
    ''' their own local con, which hides it.
    ''' </summary>
    Dim con As New SqlConnection(Form1.DTConText.Text) 'Passed Connection String
    ''' <summary>
    ''' The drag flag and the two offsets work together: MouseDown sets them, MouseMove reads them
    ''' and MouseUp clears the flag, so the user can move the form by dragging MoveLbl.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' The offset taken at MouseDown keeps the grab point under the cursor. Example: the
            ' press is at screen (500,300) with the form at Left 400, Top 250, giving mousex 100
            ' and mousey 50; moving the cursor to (520,310) puts the form at Left 420, Top 260.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        ' Both the cursor and the form position are in screen coordinates here, not e.X/e.Y, which
        ' are relative to the label and would change as the form moves.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends, so no drawing left over from the move remains.
        Me.Refresh()
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' Saves the current search mode as a single line of text in a file in the application
            ' folder, then closes the form. Any failure is swallowed, so the form still closes and
            ' the previous saved value, if any, stays in place.
            Dim basePath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = Path.Combine(basePath, "LSTLedSearch.dll")

            If File.Exists(filePath) Then
                File.Delete(filePath)
            End If

            ' With append set to False the file holds only the latest selection, which is the
            ' single line FrmChartOfAccounts_Load reads back.
            Using writer As New StreamWriter(filePath, False)
                writer.WriteLine(ItemSearchModeComboBox.Text)
            End Using
        Catch ex As Exception
            ' Optionally log or ignore
        End Try
        Me.Close()
    End Sub
    Private Sub FrmChartOfAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Backfills ledgers that have no title before anything is shown. The WHERE clause limits
        ' all four ISNULL defaults to rows whose LED_TITTLE is null, so a row that has a title but
        ' a null main group is left unchanged. SQL and other errors are swallowed, so the form
        ' still loads.
        Try
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using cmd As New SqlCommand()
                    con.Open()
                    cmd.Connection = con
                    cmd.CommandText = "UPDATE LedgerHeadTbl SET LED_TITTLE = ISNULL(LED_TITTLE, 'OTHER ACCOUNTS'), LED_MAINGROUP = ISNULL(LED_MAINGROUP, 'Other Accounts'), LED_GROUP = ISNULL(LED_GROUP, 'Ungrouped Ledgers'), LED_SUBGROUP = ISNULL(LED_SUBGROUP, '') WHERE LED_TITTLE IS NULL;"
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As SqlException
        Catch ex As Exception
        End Try


        ' The backfill must run first: LoadTree selects the first root, which fires
        ' TreeView1_AfterSelect and fills the grid, so the newly titled rows already appear in
        ' that first fill.
        LoadTree()
        'Load selected search
        Try
            Dim basePath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = Path.Combine(basePath, "LSTLedSearch.dll")

            If File.Exists(filePath) Then
                Using reader As New StreamReader(filePath)
                    ' Only the first line is read. An empty or missing file leaves the combo box
                    ' at whatever the designer gave it.
                    Dim savedSelection As String = reader.ReadLine()
                    If Not String.IsNullOrEmpty(savedSelection) Then
                        ' This text must match "Search By Name" or "Search By ID" exactly for
                        ' SearchText2_TextChanged to apply a filter; any other value removes the
                        ' filter.
                        ItemSearchModeComboBox.Text = savedSelection
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Optionally log or ignore
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the whole tree from ChartOfAccounts in one pass. Rows come in COASerial order and a
    ''' dictionary maps each serial to its node, so a child can attach only when its parent has a
    ''' lower serial. A child whose parent has not been read yet, or does not exist, is left out of
    ''' the tree with no message. A parent serial of 0 marks a root.
    ''' </summary>
    Private Sub LoadTree()
        TreeView1.Nodes.Clear()

        ' Uses the shared form-level connection. The Finally below closes it, which lets the next
        ' LoadTree call open it again, because opening an already open SqlConnection throws.
        con.Open()
        Dim dr As SqlDataReader = Nothing
        Try
        Dim cmd As New SqlCommand("SELECT COAID, COASerial, COAType, COAParantSerial, COAAccount, COAAct FROM ChartOfAccounts ORDER BY COASerial", con)
        dr = cmd.ExecuteReader()

        ' Dictionary.Add throws on a repeated key, so each COASerial must be unique for the load
        ' to finish.
        Dim nodes As New Dictionary(Of Decimal, TreeNode)

        While dr.Read()


            Dim node As New TreeNode(dr("COAAccount").ToString())
            ' Store COASerial for expand/collapse
            node.Tag = dr("COASerial")
            ' Store mapping
            nodes.Add(Convert.ToDecimal(dr("COASerial")), node)

            ' Get parent
            Dim parentId As Decimal = Convert.ToDecimal(dr("COAParantSerial"))

            ' Add to tree
            If parentId = 0 Then
                TreeView1.Nodes.Add(node)
            Else
                ' Example: the row with serial 1 and parent 0 becomes a root; the row with serial
                ' 2 and parent 1 is added under it; the row with serial 5 and parent 2 is added
                ' under serial 2's node, which is already in the dictionary.
                If nodes.ContainsKey(parentId) Then
                    nodes(parentId).Nodes.Add(node)
                End If
            End If

        End While

        Finally
            If dr IsNot Nothing Then dr.Close()
            con.Close()
        End Try

        ' === Select first item automatically ===
        If TreeView1.Nodes.Count > 0 Then
            ' Setting SelectedNode raises AfterSelect, which fills TextBox1 and loads that root's
            ' ledgers into the grid.
            TreeView1.SelectedNode = TreeView1.Nodes(0)
            TreeView1.SelectedNode.EnsureVisible()
            TreeView1.Focus() ' optional, makes it feel active
        End If

    End Sub

    'Editing root menu
    Private Sub TreeView1_MouseDown(sender As Object, e As MouseEventArgs) Handles TreeView1.MouseDown
        ' Right-clicking does not select a node by itself, so the node under the pointer is
        ' selected first. This fires AfterSelect, and the Add, Edit and Delete menu handlers then
        ' see that node's path in the text boxes.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim selectedNode As TreeNode = TreeView1.GetNodeAt(e.X, e.Y)
            If selectedNode IsNot Nothing Then
                TreeView1.SelectedNode = selectedNode
                ' Control.MousePosition is in screen coordinates, which is what this Show overload
                ' expects.
                ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
            End If
        End If
    End Sub
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Clearing all four boxes first means a shallower selection does not keep levels left over
        ' from a deeper one.
        TextBox1.Text = "" : TextBox2.Text = "" : TextBox3.Text = "" : TextBox4.Text = ""

        Dim current As TreeNode = e.Node
        ' Walking up through Parent and inserting each level at the front yields the path in
        ' root-first order. Example: "Cash" under "Current Assets" under "Assets" gives ["Assets",
        ' "Current Assets", "Cash"], which fills TextBox1 to TextBox3 and leaves TextBox4 empty.
        Dim pathList As New List(Of String)

        While current IsNot Nothing
            pathList.Insert(0, current.Text)
            current = current.Parent
        End While

        If pathList.Count > 0 Then TextBox1.Text = pathList(0)
        If pathList.Count > 1 Then TextBox2.Text = pathList(1)
        If pathList.Count > 2 Then TextBox3.Text = pathList(2)
        ' Only the first four levels are kept, so a node deeper than four levels shows the same
        ' ledgers as its fourth-level ancestor.
        If pathList.Count > 3 Then TextBox4.Text = pathList(3)

        ' The four conditions exclude one another, so at most one FillByCOA query runs. It is
        ' chosen by depth: one box leads to FillByCOA1, and in the example above three boxes lead
        ' to FillByCOA3. A node with empty text leaves its box empty, so no branch may match and
        ' the grid keeps its previous rows.
        If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
            ' The connection string is set again before each fill, so the adapter uses the current
            ' value in Form1.DTConText.
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.FillByCOA1(Me.DordaFenDBDataSet.LedgerHeadTbl, TextBox1.Text)
        End If

        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.FillByCOA2(Me.DordaFenDBDataSet.LedgerHeadTbl, TextBox1.Text, TextBox2.Text)
        End If

        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.FillByCOA3(Me.DordaFenDBDataSet.LedgerHeadTbl, TextBox1.Text, TextBox2.Text, TextBox3.Text)
        End If


        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.LedgerHeadTblTableAdapter.FillByCOA4(Me.DordaFenDBDataSet.LedgerHeadTbl, TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text)
        End If
    End Sub
    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' The order matters. Validate commits the value in the control being edited, EndEdit
        ' pushes the binding source's pending edit into the dataset row, and only then does
        ' UpdateAll see every change to write.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub FillByCOA1ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByCOA1ToolStripButton.Click
        Try
            ' These toolbar fill buttons take their arguments from the toolbar text boxes rather
            ' than from the tree path, and use whatever connection string the adapter already has.
            ' Errors are shown as a message instead of being thrown.
            Me.LedgerHeadTblTableAdapter.FillByCOA1(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LED_TITTLEToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub FillByCOA2ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByCOA2ToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByCOA2(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LED_TITTLEToolStripTextBox1.Text, Me.LED_MAINGROUPToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub FillByCOA3ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByCOA3ToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByCOA3(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LED_TITTLEToolStripTextBox2.Text, Me.LED_MAINGROUPToolStripTextBox1.Text, Me.LED_GROUPToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub FillByCOA4ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByCOA4ToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByCOA4(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LED_TITTLEToolStripTextBox3.Text, Me.LED_MAINGROUPToolStripTextBox2.Text, Me.LED_GROUPToolStripTextBox1.Text, Me.LED_SUBGROUPToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    '==================================================
    Private Function GetNextSerial() As Decimal
        ' Computes the next serial as MAX(COASerial)+1, with ISNULL turning an empty table into 0,
        ' so the first account gets 1. Example: a highest serial of 17 returns 18. The value is
        ' read on its own connection, separately from the insert that uses it.
        Dim nextSerial As Decimal = 1
        Using con As New SqlConnection(Form1.DTConText.Text) 'Passed Connection String
            con.Open()
            Dim cmd As New SqlCommand("SELECT ISNULL(MAX(COASerial),0)+1 FROM ChartOfAccounts", con)
            nextSerial = Convert.ToDecimal(cmd.ExecuteScalar())
        End Using
        Return nextSerial
    End Function
    '==================================
    'Height Width manage
    Private Sub ChartOfAccounts_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the border shape over the whole form each time the form becomes active, so it
        ' follows the current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    '=========================Rootmenu
    'Create root menu
    Private Sub AddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToolStripMenuItem.Click
        ' A fourth-level node (all four boxes filled) cannot take children. A title, main group or
        ' group can, and the new row is stored with COAType "SUB GROUP" and COAAct "Cr" whatever
        ' its depth.
        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
            MsgBox("Adding accounts under subgroups is not permitted. Kindly choose a valid main group.")
        Else

            If TreeView1.SelectedNode Is Nothing Then
                MessageBox.Show("Please select a parent account.")
                Return
            End If

            Dim newAccount As String = InputBox("Enter new account name:")
            ' InputBox returns an empty string both on Cancel and on an empty entry, so both end
            ' the add.
            If newAccount = "" Then Return ' user cancelled

            ' The selected node's COASerial becomes the new row's parent, which is how LoadTree
            ' later places it under that node.
            Dim parentSerial As Decimal = Convert.ToDecimal(TreeView1.SelectedNode.Tag)

            ' === Check for Duplicate ===
            Dim duplicateCount As Integer
            Using con As New SqlConnection(Form1.DTConText.Text)
                ' The duplicate check covers the whole table, not just the siblings, so an account
                ' name can appear only once in the chart, under the comparison rules of the
                ' database collation.
                Dim checkCmd As New SqlCommand("SELECT COUNT(*) FROM ChartOfAccounts WHERE COAAccount = @COAAccount", con)
                checkCmd.Parameters.AddWithValue("@COAAccount", newAccount)
                con.Open()
                duplicateCount = Convert.ToInt32(checkCmd.ExecuteScalar())
            End Using
            If duplicateCount > 0 Then
                MessageBox.Show("This account name already exists. Please enter a different name.", "Duplicate Found", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            ' === End Duplicate Check ===

            Dim newSerial As Decimal = GetNextSerial()

            Using con As New SqlConnection(Form1.DTConText.Text) 'Passed Connection String
                Dim cmd As New SqlCommand("INSERT INTO ChartOfAccounts (COASerial, COAType, COAParantSerial, COAAccount, COAAct) VALUES (@COASerial, @COAType, @COAParantSerial, @COAAccount, @COAAct)", con)
                cmd.Parameters.AddWithValue("@COASerial", newSerial)
                cmd.Parameters.AddWithValue("@COAType", "SUB GROUP")
                cmd.Parameters.AddWithValue("@COAParantSerial", parentSerial)
                cmd.Parameters.AddWithValue("@COAAccount", newAccount)
                cmd.Parameters.AddWithValue("@COAAct", "Cr")

                con.Open()
                cmd.ExecuteNonQuery()
            End Using

            ' The rebuild selects the first root again, so the selection and the grid move away
            ' from the node that was just extended.
            LoadTree()
        End If
    End Sub

    'Edit root menu
    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        ' First-level titles cannot be renamed. For deeper nodes the row is renamed by its
        ' COASerial, and then the LedgerHeadTbl column for that depth is changed from the old name
        ' to the new one, so ledgers stay filed under the renamed node.
        If TextBox1.Text <> "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
            MsgBox("Title accounts cannot be edited.")
        Else


            If TreeView1.SelectedNode Is Nothing Then
                MessageBox.Show("Please select an account to rename.", "Rename Account", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The current name is offered as the default; pressing Cancel or clearing the box
            ' returns an empty string and ends the rename.
            Dim newName As String = InputBox("Enter new name:", "Edit Account", TreeView1.SelectedNode.Text)
            If newName = "" Then Return ' cancelled

            Using con As New SqlConnection(Form1.DTConText.Text)
                ' One connection serves the duplicate check and both updates. Returning from
                ' inside the Using block still closes it.
                con.Open()

                ' === Check for Duplicate ===
                Using checkConn As New SqlCommand("SELECT COUNT(*) FROM ChartOfAccounts WHERE COAAccount=@NewName", con)
                    checkConn.Parameters.AddWithValue("@NewName", newName)
                    ' Keeping the current name counts as a duplicate, because the node's own row
                    ' matches the table-wide check.
                    Dim exists As Integer = Convert.ToInt32(checkConn.ExecuteScalar())
                    If exists > 0 Then
                        MessageBox.Show("An account with this name already exists. Please choose another name.", "Duplicate Name", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    End If
                End Using
                ' === End Duplicate Check ===

                Dim parentSerial As Decimal = Convert.ToDecimal(TreeView1.SelectedNode.Tag)

                ' === Update ChartOfAccounts ===
                Using updCmd As New SqlCommand("UPDATE ChartOfAccounts SET COAAccount=@COAAccount WHERE COASerial=@COASerial", con)
                    updCmd.Parameters.AddWithValue("@COAAccount", newName)
                    ' The value is named parentSerial, but it is the selected node's own serial,
                    ' so this renames the selected row itself.
                    updCmd.Parameters.AddWithValue("@COASerial", parentSerial)
                    updCmd.ExecuteNonQuery()
                End Using

                ' === Update LedgerHeadTbl based on depth ===
                If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text = "" And TextBox4.Text = "" Then
                    ' Main Group
                    Using updLed As New SqlCommand("UPDATE LedgerHeadTbl SET LED_MAINGROUP=@LED_MAINGROUP WHERE LED_MAINGROUP=@OldName", con)
                        updLed.Parameters.AddWithValue("@LED_MAINGROUP", newName)
                        ' The old name is still SelectedNode.Text here because the tree is not
                        ' rebuilt until after this block. Example: renaming main group "Bank
                        ' Accounts" to "Banks" moves every ledger whose LED_MAINGROUP is "Bank
                        ' Accounts". The match is by name alone, and the table-wide uniqueness
                        ' kept by add and rename is what links that name to one node.
                        updLed.Parameters.AddWithValue("@OldName", TreeView1.SelectedNode.Text)
                        updLed.ExecuteNonQuery()
                    End Using

                ElseIf TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text = "" Then
                    ' Group
                    Using updLed As New SqlCommand("UPDATE LedgerHeadTbl SET LED_GROUP=@LED_GROUP WHERE LED_GROUP=@OldName", con)
                        updLed.Parameters.AddWithValue("@LED_GROUP", newName)
                        updLed.Parameters.AddWithValue("@OldName", TreeView1.SelectedNode.Text)
                        updLed.ExecuteNonQuery()
                    End Using

                ElseIf TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" Then
                    ' SubGroup
                    Using updLed As New SqlCommand("UPDATE LedgerHeadTbl SET LED_SUBGROUP=@LED_SUBGROUP WHERE LED_SUBGROUP=@OldName", con)
                        updLed.Parameters.AddWithValue("@LED_SUBGROUP", newName)
                        updLed.Parameters.AddWithValue("@OldName", TreeView1.SelectedNode.Text)
                        updLed.ExecuteNonQuery()
                    End Using
                End If
            End Using

            LoadTree()
        End If
    End Sub
    'Delete root menu
    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Deletes a node only when it has no child nodes and no ledgers filed under its path, and
        ' only after the user confirms. It deletes by COASerial and then rebuilds the tree.
        If TreeView1.SelectedNode Is Nothing Then
            MessageBox.Show("Please select an account to delete.", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim currentSerial As Decimal = Convert.ToDecimal(TreeView1.SelectedNode.Tag)
        Dim hasChildren As Boolean = False

        ' Check for children (using COASerial)
        Using con As New SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM ChartOfAccounts WHERE COAParantSerial=@S", con)
            cmd.Parameters.AddWithValue("@S", currentSerial)
            Dim count As Integer = Convert.ToInt32(cmd.ExecuteScalar())
            ' Children are found by parent serial in the database, so rows that LoadTree could not
            ' attach also count.
            hasChildren = count > 0
            con.Close()
        End Using

        ' Prevent deletion if there are child records
        If hasChildren Then
            MessageBox.Show("This account cannot be deleted because it has child accounts.", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Check for linked ledgers
        Dim ledgerCount As Integer
        Using con As New SqlConnection(Form1.DTConText.Text)
            con.Open()
            ' The same path as the ledger grid's fill (TextBox1 to TextBox4), read from the database.
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM LedgerHeadTbl WHERE LED_TITTLE=@T AND (@M='' OR LED_MAINGROUP=@M) AND (@G='' OR LED_GROUP=@G) AND (@S='' OR LED_SUBGROUP=@S)", con)
            ' An empty box makes its (@X='' OR ...) clause true, so the count covers everything
            ' below the node. Example: for main group "Fixed Assets" under title "Assets",
            ' TextBox3 and TextBox4 are empty, and every ledger with LED_TITTLE 'Assets' and
            ' LED_MAINGROUP 'Fixed Assets' counts, whatever its group or subgroup.
            cmd.Parameters.AddWithValue("@T", TextBox1.Text)
            cmd.Parameters.AddWithValue("@M", TextBox2.Text)
            cmd.Parameters.AddWithValue("@G", TextBox3.Text)
            cmd.Parameters.AddWithValue("@S", TextBox4.Text)
            ledgerCount = Convert.ToInt32(cmd.ExecuteScalar())
        End Using
        If ledgerCount > 0 Then
            ' The count comes from the database, so neither the grid's last fill nor an active
            ' search filter affects it.
            MessageBox.Show("This account cannot be deleted because it has linked ledger entries.", "Delete Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Only an explicit No cancels; Yes goes on to the delete.
        If MessageBox.Show("Are you sure you want to delete this account?", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Return

        Using con As New SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As New SqlCommand("DELETE FROM ChartOfAccounts WHERE COASerial=@S", con)
            cmd.Parameters.AddWithValue("@S", currentSerial)
            cmd.ExecuteNonQuery()
            con.Close()
        End Using

        LoadTree()
    End Sub
    'New Ledger
    Private Sub NewBtn1_Click(sender As Object, e As EventArgs) Handles NewBtn1.Click
        ' Trade Receivables and Trade Payables are matched by exact node text and open the party
        ' form instead. MdiMainFrm.VCTemp carries "Customers" or "Suppliers" so that form knows
        ' which kind of party it is creating.
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        If TreeView1.SelectedNode.Text = "Trade Receivables" Then
            MdiMainFrm.VCTemp.Text = "Customers"
            NewPartyHead.MdiParent = MdiMainFrm
            NewPartyHead.Show()
        ElseIf TreeView1.SelectedNode.Text = "Trade Payables" Then
            MdiMainFrm.VCTemp.Text = "Suppliers"
            NewPartyHead.MdiParent = MdiMainFrm
            NewPartyHead.Show()
        Else
            NewLedgerFrm.MdiParent = MdiMainFrm
            NewLedgerFrm.Show()
            ' The selected node's path, one level per box, is copied into the new-ledger form so
            ' the ledger is filed under that node.
            NewLedgerFrm.TextBox1.Text = TextBox1.Text
            NewLedgerFrm.TextBox2.Text = TextBox2.Text
            NewLedgerFrm.TextBox3.Text = TextBox3.Text
            ' The selected node's path, as the chart selector hands it on: a ledger made at a
            ' second-level node is filed at that level, where the statements list it.
            NewLedgerFrm.TextBox4.Text = TextBox4.Text
            ' Enables the group combo and sets the caption after the path has been copied.
            NewLedgerFrm.AccountGroupCmb.Enabled = True
            NewLedgerFrm.MoveLbl.Text = "Ledgers"
        End If
    End Sub
    'Edit the ledger
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If TreeView1.SelectedNode Is Nothing Then Exit Sub

        ' Don't allow editing Trade Receivables or Trade Payables
        If TreeView1.SelectedNode.Text = "Trade Receivables" Then
            MsgBox("Trade Receivables cannot be modified from this section. Kindly navigate to the Heads menu and select Customer to proceed.")
            Exit Sub
        ElseIf TreeView1.SelectedNode.Text = "Trade Payables" Then
            MsgBox("Trade Payables cannot be modified from this section. Kindly navigate to the Heads menu and select Supplier to proceed.")
            Exit Sub
        Else
            If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
            EditLedgerFrm.MdiParent = MdiMainFrm
            EditLedgerFrm.Show()
            ' Cell positions follow the grid's column order: 0 is the ledger name, 1 to 4 the
            ' title, main group, group and subgroup path, 5 the account group, 6 the ledger ID and
            ' 7 the description. Moving a grid column breaks this mapping.
            EditLedgerFrm.AccountGroupCmb.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            EditLedgerFrm.LedgerNameTxtMain.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditLedgerFrm.LedNameTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditLedgerFrm.LedIdTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(6).Value
            ' Only the description is checked for DBNull before it is assigned; the other cells
            ' are copied as they are.
            If IsDBNull(LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value) Then
                EditLedgerFrm.DescriptionTxt.Text = ""
            Else
                EditLedgerFrm.DescriptionTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(7).Value.ToString()
            End If
            EditLedgerFrm.tempgrouptxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            EditLedgerFrm.TextBox1.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value
            EditLedgerFrm.TextBox2.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            EditLedgerFrm.TextBox3.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
            EditLedgerFrm.TextBox4.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value
            'set MOP display combo
            If LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Cash" Or LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value = "Bank" Then
                EditLedgerFrm.MOPDisplayCmb.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(5).Value
            Else
                EditLedgerFrm.MOPDisplayCmb.Text = "Disable"
            End If
            EditLedgerFrm.MdiParent = MdiMainFrm
            EditLedgerFrm.Show()
        End If
    End Sub
    'Delete the ledger
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' Deletes the grid's current ledger by name. Before it runs the delete, the ledger must
        ' pass the protected-name list, the open-voucher check, the user's confirmation and four
        ' dependency lookups.
        Dim ledName As String

        ' Get selected row
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
            MsgBox("Please select a ledger to delete.")
            Exit Sub
        End If

        ledName = Convert.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value)

        If String.IsNullOrEmpty(ledName) Then
            MsgBox("Invalid ledger name.")
            Exit Sub
        End If

        ' Prevent delete for default ledgers
        Dim arrDefaultLeds As String() = {
        "Cash", "Bank", "Purchase", "Purchase Return", "Sales", "Sales Return",
        "Discount", "Round Off", "Opening", "Employee", "Customer", "Supplier",
        "Other Expenses", "Other Incomes", "DUTY AND TAXES", "PROFIT AND LOSS ACCOUNT"
        }

        ' Contains here is the LINQ extension with a case-insensitive comparer, so "cash" or
        ' "CASH" is protected just like "Cash".
        If arrDefaultLeds.Contains(ledName, StringComparer.OrdinalIgnoreCase) Then
            MsgBox("Can't delete default ledger.")
            Exit Sub
        End If

        ' Prevent delete if transaction is open
        If MainTransaction2.Visible Then
            MsgBox("Please close the Transaction Voucher before deleting.")
            Exit Sub
        End If

        ' Confirm deletion
        Select Case MsgBox("Do you want to delete this ledger?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                Dim conString As String = Form1.DTConText.Text
                ' The table and column names are built into the SQL text, and only the ledger name
                ' is passed as a parameter. Every call below passes fixed names. The helper
                ' returns True when TOP 1 finds a non-null value, and each call opens its own
                ' connection.
                Dim TableExistDataCheck As Func(Of String, String, Boolean) = Function(ByVal table As String, ByVal field As String) As Boolean
                                              Using con As New SqlConnection(conString)
                                                  Using cmd7 As New SqlCommand($"SELECT TOP 1 {field} FROM {table} WHERE {field} = @Ledger", con)
                                                      cmd7.Parameters.AddWithValue("@Ledger", ledName)
                                                      con.Open()
                                                      Dim result = cmd7.ExecuteScalar()
                                                      Return result IsNot Nothing AndAlso Not IsDBNull(result)
                                                  End Using
                                              End Using
                                          End Function

                ' Dependency checks
                If TableExistDataCheck("TransactionSingleTBL", "MSParyt") Then MsgBox("Can't delete. This ledger is connected with transactions.") : Exit Sub
                If TableExistDataCheck("LedgerMainTBL", "LedLedgerName") Then MsgBox("Can't delete. This ledger is connected with journals.") : Exit Sub
                If TableExistDataCheck("BudgetAssign", "BudgetAssiLedger") Then MsgBox("Can't delete. This ledger is connected with budgets.") : Exit Sub
                If TableExistDataCheck("ProjectHead", "ProjectCustomer") Then MsgBox("Can't delete. This ledger is connected with projects.") : Exit Sub

                ' Proceed with deletion
                Using con As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Using cmd As New SqlCommand("DELETE FROM LedgerHeadTbl WHERE LedName = @Ledger", con)
                        cmd.Parameters.AddWithValue("@Ledger", ledName)
                        con.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using

                ' Refresh table
                Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Fill loads every ledger, so after a delete the grid is no longer limited to the
                ' selected node until the next tree selection.
                Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

                MsgBox("Ledger deleted successfully.")

            Case MsgBoxResult.Cancel, MsgBoxResult.No
                ' Do nothing
        End Select
    End Sub


    'Attach the stuffs
    Private Sub AttachBTN_Click(sender As Object, e As EventArgs) Handles AttachBTN.Click
        ' Attaching needs a document folder set in the application settings. The ledger name from
        ' cell 0 goes to the attach form as the document number, with "Ledgers" as the head.
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgBox("Please Assign Document Directory On Application Settings. ")
            Exit Sub
        End If
        If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        AttachDocFrm.MdiParent = MdiMainFrm
        AttachDocFrm.HeadTxt.Text = "Ledgers"
        AttachDocFrm.DocNameTxt.Text = ""
        AttachDocFrm.DocNoTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        AttachDocFrm.Show()
    End Sub
    'Filter code here
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        Try
            ' BindingSource.Filter uses DataColumn expression syntax, and doubling single quotes
            ' keeps an apostrophe inside the string literal. Example: typing O'Neil gives LedName
            ' LIKE '%O''Neil%'. An expression that will not parse lands in the Catch and is shown
            ' as a message.
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                ' Search only LedgerName
                LedgerHeadTblBindingSource.Filter = "LedName LIKE '%" & SearchText2.Text.Replace("'", "''") & "%'"

            ElseIf ItemSearchModeComboBox.Text = "Search By ID" Then
                ' Search only Ledger ID
                LedgerHeadTblBindingSource.Filter = "LedgID LIKE '%" & SearchText2.Text.Replace("'", "''") & "%'"

            Else
                ' No valid search mode selected — remove filter
                LedgerHeadTblBindingSource.RemoveFilter()
            End If


        Catch ex As Exception
            MessageBox.Show("Error while filtering: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    'Standard statement
    Private Sub StandardStatBttn_Click(sender As Object, e As EventArgs) Handles StandardStatBttn.Click
        ' Only a stored PView of "Block" denies access. With no permission row, permission stays
        ' empty and the statement opens. On the POS package this form closes instead.
        Dim permission As String = ""
        Try
            Using con As New SqlConnection(Form1.DTConText.Text)
                Using cmd4 As New SqlCommand("SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName AND PVoucher = @VoucherName", con)
                    cmd4.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)
                    cmd4.Parameters.AddWithValue("@VoucherName", "Statement Of Accounts")
                    con.Open()
                    Dim reader As SqlDataReader = cmd4.ExecuteReader()
                    If reader.Read() Then permission = reader("PView").ToString()
                End Using
            End Using

            If permission = "Block" Then
                MsgBox("User permission denied.") : Exit Sub
            End If

            If MdiMainFrm.PackageLBL.Text = "POS" Then
                MsgBox("For accessing this feature, upgrade your package.") : Me.Close() : Exit Sub
            End If

            StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
            StatementOfAccSelectorFRm.Show()
            ' The selector is shown first and then given the current ledger's name. With no
            ' current row this line throws, and the Catch shows the error text.
            StatementOfAccSelectorFRm.LrdSrchTxt.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value.ToString()

        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
        End Try
    End Sub
    'Settings Buttons
    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' Opens the settings menu at the pointer, in screen coordinates.
        ContextMenuStrip2.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub
    Private Sub LedgerIDAutoGenerationSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgerIDAutoGenerationSettingsToolStripMenuItem.Click
        LedgerIDAutoGenFrm.MdiParent = MdiMainFrm
        LedgerIDAutoGenFrm.Show()
    End Sub
    'Refresh the ledger list when the search box gets focus
    Private Sub SearchText2_GotFocus(sender As Object, e As EventArgs) Handles SearchText2.GotFocus
        ' Reloads every ledger, not just the selected node's, so text typed in the search box then
        ' filters across the whole table. Example: after selecting "Assets", focusing the search
        ' box brings back all ledgers before the filter applies.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
    End Sub
End Class
