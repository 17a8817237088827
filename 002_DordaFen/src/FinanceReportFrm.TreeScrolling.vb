Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Async Sub hands control back to the caller at the first Await, so the caller cannot wait for
    ''' the total or catch errors raised after that point.
    ''' </summary>
    Private Async Sub ScrollTreeViewNodes()
        ' With an empty tree nothing is walked and TB_GenerateTotal is not called, so any earlier
        ' total stays as it was.
        If TreeView1.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            ' The list is filled before any node is selected, so the walk below goes over a fixed
            ' set of nodes.
            For Each node As TreeNode In TreeView1.Nodes
                GetAllNodes(node, allNodes)

            Next

            ' Each node waits 50 ms, so a tree of 200 nodes takes at least 10 seconds before the
            ' total is worked out. Await resumes on the form's UI thread, which is why the tree
            ' can be changed here.
            For Each node In allNodes
                TreeView1.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next
            ' Runs only after the last node has been shown.
            TB_GenerateTotal()
        End If
    End Sub


    ''' <summary>
    ''' Same walk as ScrollTreeViewNodes over TreeView2; only the closing total differs, and the
    ''' same holds for the methods below.
    ''' </summary>
    Private Async Sub ScrollTreeViewNodes2()
        If TreeView2.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView2.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView2.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next

            NetDirectIncome()
        End If


    End Sub

    Private Async Sub ScrollTreeViewNodes3()
        If TreeView3.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView3.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView3.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next
            GetInventoryOPStock()
        End If
    End Sub

    Private Async Sub ScrollTreeViewNodes4()
        If TreeView4.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView4.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView4.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next
            inDirectIncome()
        End If
    End Sub
    Private Async Sub ScrollTreeViewNodes5()
        If TreeView5.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView5.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView5.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next
            inDirectExpenses()
        End If
    End Sub
    Private Async Sub ScrollTreeViewNodes6()
        If TreeView6.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView6.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView6.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next

            BSAssets()
        End If
    End Sub
    Private Async Sub ScrollTreeViewNodes7()
        If TreeView7.Nodes.Count <> 0 Then

            ' Flatten the tree structure into a list of nodes for easy navigation
            Dim allNodes As New List(Of TreeNode)
            For Each node As TreeNode In TreeView7.Nodes
                GetAllNodes(node, allNodes)

            Next

            For Each node In allNodes
                TreeView7.SelectedNode = node
                node.EnsureVisible()
                ' Short delay to visualize navigation
                Await Task.Delay(50)
            Next

            BSEquity()


        End If

    End Sub

End Class
End Namespace
