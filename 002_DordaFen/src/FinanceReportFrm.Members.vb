Namespace Global.DordaFen
' Members of FinanceReportFrm that its code uses and that no file declares, written in Visual Basic.
Partial Public Class FinanceReportFrm

    ''' <summary>
    ''' Adds node and, depth first, every node below it to list (the order in which the tree shows them).
    ''' </summary>
    Private Sub GetAllNodes(node As TreeNode, list As List(Of TreeNode))
        list.Add(node)
        For Each child As TreeNode In node.Nodes
            GetAllNodes(child, list)
        Next
    End Sub

End Class
End Namespace
