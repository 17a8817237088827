' Steps TreeView8's selection through the nodes gathered by GetAllNodes, pausing between each,
' then calls BSLIABILITIES.
Imports System.Drawing.Text
Imports System.Drawing.Printing
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits Form

    Private Async Sub ScrollTreeViewNodes8()
        ' An empty tree also skips the BSLIABILITIES call.
        If TreeView8.Nodes.Count <> 0 Then
            Dim nodes As List(Of TreeNode) = New List(Of TreeNode)
            For Each node As TreeNode In TreeView8.Nodes
                GetAllNodes(node, nodes)
            Next

            For Each node As TreeNode In nodes
                TreeView8.SelectedNode = node
                node.EnsureVisible()
                ' The await frees the UI thread between selections, so 20 nodes take about one
                ' second.
                Await Task.Delay(50)
            Next

            BSLIABILITIES()
        End If
    End Sub


End Class

End Namespace
